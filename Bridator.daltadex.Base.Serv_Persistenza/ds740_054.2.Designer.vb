Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_054
    Inherits DataSetBase

#Region " Displaying Info "


    Partial Public Class _740_054DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Public ReadOnly Property TotCod1PerditeColumn() As DataColumn
            Get
                Return dcTotCod1Perdite
            End Get
        End Property
        Public ReadOnly Property TotPerParCPBColumn() As DataColumn
            Get
                Return dcTotPerParCPB
            End Get
        End Property
        Public ReadOnly Property ProfessTotaleColumn() As DataColumn
            Get
                Return dcProfessTotale
            End Get
        End Property
        Public ReadOnly Property TotRedProfCPBColumn() As DataColumn
            Get
                Return dcTotRedProfCPB
            End Get
        End Property
        Public ReadOnly Property TotPerProfCPBColumn() As DataColumn
            Get
                Return dcTotPerProfCPB
            End Get
        End Property
        Public ReadOnly Property SocSempTotaleColumn() As DataColumn
            Get
                Return dcSocSempTotale
            End Get
        End Property
        Public ReadOnly Property TotSocSempCPBColumn() As DataColumn
            Get
                Return dcTotSocSempCPB
            End Get
        End Property
        Public ReadOnly Property H17_IColumn() As DataColumn
            Get
                Return dcH17_I
            End Get
        End Property
        Public ReadOnly Property H18c2_IColumn() As DataColumn
            Get
                Return dcH18c2_I
            End Get
        End Property
        Public ReadOnly Property H18_IColumn() As DataColumn
            Get
                Return dcH18_I
            End Get
        End Property
        Public ReadOnly Property H21_IColumn() As DataColumn
            Get
                Return dcH21_I
            End Get
        End Property
        Public ReadOnly Property ImpContrEst_IColumn() As DataColumn
            Get
                Return dcImpContrEst_I
            End Get
        End Property
        Public ReadOnly Property TotSoggIvsColumn() As DataColumn
            Get
                Return dcTotSoggIvs
            End Get
        End Property
        Public ReadOnly Property TotSogg10Column() As DataColumn
            Get
                Return dcTotSogg10
            End Get
        End Property
        Public ReadOnly Property TotSoggArtCommColumn() As DataColumn
            Get
                Return dcTotSoggArtComm
            End Get
        End Property
        Public ReadOnly Property TotReddOrd_I_ZFUColumn() As DataColumn
            Get
                Return dcTotReddOrd_I_ZFU
            End Get
        End Property
        Public ReadOnly Property TotPerdOrdIll_I_ZFUColumn() As DataColumn
            Get
                Return dcTotPerdOrdIll_I_ZFU
            End Get
        End Property
        Public ReadOnly Property TotPerdOrd_I_ZFUColumn() As DataColumn
            Get
                Return dcTotPerdOrd_I_ZFU
            End Get
        End Property
        Public ReadOnly Property TotPartArtProfZFUColumn() As DataColumn
            Get
                Return dcTotPartArtProfZFU
            End Get
        End Property
        Public ReadOnly Property TotQuoMaggAcc_I_CPBColumn() As DataColumn
            Get
                Return dcTotQuoMaggAcc_I_CPB
            End Get
        End Property
        Public ReadOnly Property TotSogliaCPB_IColumn() As DataColumn
            Get
                Return dcTotSogliaCPB_I
            End Get
        End Property
        Public ReadOnly Property TotSogliaCPBc2_IColumn() As DataColumn
            Get
                Return dcTotSogliaCPBc2_I
            End Get
        End Property
        Public ReadOnly Property TotSogliaCPBc3_IColumn() As DataColumn
            Get
                Return dcTotSogliaCPBc3_I
            End Get
        End Property
        Public ReadOnly Property RedMin_IIColumn() As DataColumn
            Get
                Return dcRedMin_II
            End Get
        End Property
        Public ReadOnly Property TotCod1_IIColumn() As DataColumn
            Get
                Return dcTotCod1_II
            End Get
        End Property
        Public ReadOnly Property TotRedParCPB_IIColumn() As DataColumn
            Get
                Return dcTotRedParCPB_II
            End Get
        End Property
        Public ReadOnly Property TotCod1Perdite_IIColumn() As DataColumn
            Get
                Return dcTotCod1Perdite_II
            End Get
        End Property
        Public ReadOnly Property TotPerPar_IIColumn() As DataColumn
            Get
                Return dcTotPerPar_II
            End Get
        End Property
        Public ReadOnly Property TotPerParCPB_IIColumn() As DataColumn
            Get
                Return dcTotPerParCPB_II
            End Get
        End Property
        Public ReadOnly Property H17_IIColumn() As DataColumn
            Get
                Return dcH17_II
            End Get
        End Property
        Public ReadOnly Property H18c2_IIColumn() As DataColumn
            Get
                Return dcH18c2_II
            End Get
        End Property
        Public ReadOnly Property H18_IIColumn() As DataColumn
            Get
                Return dcH18_II
            End Get
        End Property
        Public ReadOnly Property H21_IIColumn() As DataColumn
            Get
                Return dcH21_II
            End Get
        End Property
        Public ReadOnly Property ImpContrEst_IIColumn() As DataColumn
            Get
                Return dcImpContrEst_II
            End Get
        End Property
        Public ReadOnly Property TotSoggIvs_IIColumn() As DataColumn
            Get
                Return dcTotSoggIvs_II
            End Get
        End Property
        Public ReadOnly Property TotSogg10_IIColumn() As DataColumn
            Get
                Return dcTotSogg10_II
            End Get
        End Property
        Public ReadOnly Property TotSoggArtComm_IIColumn() As DataColumn
            Get
                Return dcTotSoggArtComm_II
            End Get
        End Property
        Public ReadOnly Property TotReddOrd_II_ZFUColumn() As DataColumn
            Get
                Return dcTotReddOrd_II_ZFU
            End Get
        End Property
        Public ReadOnly Property TotPerdOrdIll_II_ZFUColumn() As DataColumn
            Get
                Return dcTotPerdOrdIll_II_ZFU
            End Get
        End Property
        Public ReadOnly Property TotPerdOrd_II_ZFUColumn() As DataColumn
            Get
                Return dcTotPerdOrd_II_ZFU
            End Get
        End Property
        Public ReadOnly Property TotQuoMaggAcc_II_CPBColumn() As DataColumn
            Get
                Return dcTotQuoMaggAcc_II_CPB
            End Get
        End Property
        Public ReadOnly Property TotSogliaCPB_IIColumn() As DataColumn
            Get
                Return dcTotSogliaCPB_II
            End Get
        End Property
        Public ReadOnly Property PartecipazioneISAColumn() As DataColumn
            Get
                Return dcPartecipazioneISA
            End Get
        End Property
        Public ReadOnly Property H7ReddMinColumn() As DataColumn
            Get
                Return dcH7ReddMin
            End Get
        End Property
        Public ReadOnly Property H7Column() As DataColumn
            Get
                Return dcH7
            End Get
        End Property
        Public ReadOnly Property H8Column() As DataColumn
            Get
                Return dcH8
            End Get
        End Property
        Public ReadOnly Property H9SemplPienaColumn() As DataColumn
            Get
                Return dcH9SemplPiena
            End Get
        End Property
        Public ReadOnly Property H9c1Column() As DataColumn
            Get
                Return dcH9c1
            End Get
        End Property
        Public ReadOnly Property H9Column() As DataColumn
            Get
                Return dcH9
            End Get
        End Property
        Public ReadOnly Property H10Column() As DataColumn
            Get
                Return dcH10
            End Get
        End Property
        Public ReadOnly Property H11Column() As DataColumn
            Get
                Return dcH11
            End Get
        End Property
        Public ReadOnly Property H12c1Column() As DataColumn
            Get
                Return dcH12c1
            End Get
        End Property
        Public ReadOnly Property H12c2Column() As DataColumn
            Get
                Return dcH12c2
            End Get
        End Property
        Public ReadOnly Property H14Column() As DataColumn
            Get
                Return dcH14
            End Get
        End Property
        Public ReadOnly Property H15Column() As DataColumn
            Get
                Return dcH15
            End Get
        End Property
        Public ReadOnly Property H16Column() As DataColumn
            Get
                Return dcH16
            End Get
        End Property
        Public ReadOnly Property H17Column() As DataColumn
            Get
                Return dcH17
            End Get
        End Property
        Public ReadOnly Property H18ImpColumn() As DataColumn
            Get
                Return dcH18Imp
            End Get
        End Property
        Public ReadOnly Property H18Column() As DataColumn
            Get
                Return dcH18
            End Get
        End Property
        Public ReadOnly Property H19Column() As DataColumn
            Get
                Return dcH19
            End Get
        End Property
        Public ReadOnly Property H20c1Column() As DataColumn
            Get
                Return dcH20c1
            End Get
        End Property
        Public ReadOnly Property H20Column() As DataColumn
            Get
                Return dcH20
            End Get
        End Property
        Public ReadOnly Property H21Column() As DataColumn
            Get
                Return dcH21
            End Get
        End Property
        Public ReadOnly Property H22Column() As DataColumn
            Get
                Return dcH22
            End Get
        End Property
        Public ReadOnly Property H23Column() As DataColumn
            Get
                Return dcH23
            End Get
        End Property
        Public ReadOnly Property H24Column() As DataColumn
            Get
                Return dcH24
            End Get
        End Property
        Public ReadOnly Property H25Column() As DataColumn
            Get
                Return dcH25
            End Get
        End Property
        Public ReadOnly Property PartArt13Column() As DataColumn
            Get
                Return dcPartArt13
            End Get
        End Property
        Public ReadOnly Property ImpQuoRedTerColumn() As DataColumn
            Get
                Return dcImpQuoRedTer
            End Get
        End Property
        Public ReadOnly Property ImpArtComColumn() As DataColumn
            Get
                Return dcImpArtCom
            End Get
        End Property
        Public ReadOnly Property ImpLibProColumn() As DataColumn
            Get
                Return dcImpLibPro
            End Get
        End Property
        Public ReadOnly Property TotArtCommColumn() As DataColumn
            Get
                Return dcTotArtComm
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevColumn() As DataColumn
            Get
                Return dcTotReddCassaPrev
            End Get
        End Property
        Public ReadOnly Property TotQuoRit_PColumn() As DataColumn
            Get
                Return dcTotQuoRit_P
            End Get
        End Property
        Public ReadOnly Property TotQuoRit_AColumn() As DataColumn
            Get
                Return dcTotQuoRit_A
            End Get
        End Property
        Public ReadOnly Property TotQuoRitColumn() As DataColumn
            Get
                Return dcTotQuoRit
            End Get
        End Property
        Public ReadOnly Property TotImpSostScomputoColumn() As DataColumn
            Get
                Return dcTotImpSostScomputo
            End Get
        End Property
        Public ReadOnly Property TotReddRicRieEstColumn() As DataColumn
            Get
                Return dcTotReddRicRieEst
            End Get
        End Property
        Public ReadOnly Property TotReddAgev30Column() As DataColumn
            Get
                Return dcTotReddAgev30
            End Get
        End Property
        Public ReadOnly Property TotReddAgev10Column() As DataColumn
            Get
                Return dcTotReddAgev10
            End Get
        End Property
        Public ReadOnly Property TotReddAgev50Column() As DataColumn
            Get
                Return dcTotReddAgev50
            End Get
        End Property
        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return dcNumSezI
            End Get
        End Property
        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return dcNumSezII
            End Get
        End Property
        Public ReadOnly Property Calc_AccColumn() As DataColumn
            Get
                Return dcCalc_Acc
            End Get
        End Property
        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                Return dcRedMin_Ires
            End Get
        End Property
        Public ReadOnly Property TotCod1_IresColumn() As DataColumn
            Get
                Return dcTotCod1_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerPar_IresColumn() As DataColumn
            Get
                Return dcTotPerPar_Ires
            End Get
        End Property
        Public ReadOnly Property TotCod1Perdite_IresColumn() As DataColumn
            Get
                Return dcTotCod1Perdite_Ires
            End Get
        End Property
        Public ReadOnly Property ProfessTotale_IresColumn() As DataColumn
            Get
                Return dcProfessTotale_Ires
            End Get
        End Property
        Public ReadOnly Property SocSempTotale_IresColumn() As DataColumn
            Get
                Return dcSocSempTotale_Ires
            End Get
        End Property
        Public ReadOnly Property RedMin_II_IresColumn() As DataColumn
            Get
                Return dcRedMin_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotCod1_II_IresColumn() As DataColumn
            Get
                Return dcTotCod1_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotC1Perd_II_IresColumn() As DataColumn
            Get
                Return dcTotC1Perd_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerPar_II_IresColumn() As DataColumn
            Get
                Return dcTotPerPar_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotProvNolOccI_IresColumn() As DataColumn
            Get
                Return dcTotProvNolOccI_Ires
            End Get
        End Property
        Public ReadOnly Property TotProvNolOccII_IresColumn() As DataColumn
            Get
                Return dcTotProvNolOccII_Ires
            End Get
        End Property
        Public ReadOnly Property TotProvNolOcc_IresColumn() As DataColumn
            Get
                Return dcTotProvNolOcc_Ires
            End Get
        End Property
        Public ReadOnly Property H7ReddMin_IresColumn() As DataColumn
            Get
                Return dcH7ReddMin_Ires
            End Get
        End Property
        Public ReadOnly Property H7_IresColumn() As DataColumn
            Get
                Return dcH7_Ires
            End Get
        End Property
        Public ReadOnly Property H8Ord_IresColumn() As DataColumn
            Get
                Return dcH8Ord_Ires
            End Get
        End Property
        Public ReadOnly Property H9Ord_IresColumn() As DataColumn
            Get
                Return dcH9Ord_Ires
            End Get
        End Property
        Public ReadOnly Property H9SemplPiena_IresColumn() As DataColumn
            Get
                Return dcH9SemplPiena_Ires
            End Get
        End Property
        Public ReadOnly Property H9_IresColumn() As DataColumn
            Get
                Return dcH9_Ires
            End Get
        End Property
        Public ReadOnly Property H10_IresColumn() As DataColumn
            Get
                Return dcH10_Ires
            End Get
        End Property
        Public ReadOnly Property H11_IresColumn() As DataColumn
            Get
                Return dcH11_Ires
            End Get
        End Property
        Public ReadOnly Property H12c1_IresColumn() As DataColumn
            Get
                Return dcH12c1_Ires
            End Get
        End Property
        Public ReadOnly Property H12c2_IresColumn() As DataColumn
            Get
                Return dcH12c2_Ires
            End Get
        End Property
        Public ReadOnly Property H14_IresColumn() As DataColumn
            Get
                Return dcH14_Ires
            End Get
        End Property
        Public ReadOnly Property H15_IresColumn() As DataColumn
            Get
                Return dcH15_Ires
            End Get
        End Property
        Public ReadOnly Property H16_IresColumn() As DataColumn
            Get
                Return dcH16_Ires
            End Get
        End Property
        Public ReadOnly Property H17_IresColumn() As DataColumn
            Get
                Return dcH17_Ires
            End Get
        End Property
        Public ReadOnly Property H18Imp_IresColumn() As DataColumn
            Get
                Return dcH18Imp_Ires
            End Get
        End Property
        Public ReadOnly Property H18_IresColumn() As DataColumn
            Get
                Return dcH18_Ires
            End Get
        End Property
        Public ReadOnly Property PartArt11_IresColumn() As DataColumn
            Get
                Return dcPartArt11_Ires
            End Get
        End Property
        Public ReadOnly Property PartArt13_IresColumn() As DataColumn
            Get
                Return dcPartArt13_Ires
            End Get
        End Property
        Public ReadOnly Property ImpQuoRedTer_IresColumn() As DataColumn
            Get
                Return dcImpQuoRedTer_Ires
            End Get
        End Property
        Public ReadOnly Property TotAccCedColumn() As DataColumn
            Get
                Return dcTotAccCed
            End Get
        End Property
        Public ReadOnly Property NumRSColumn() As DataColumn
            Get
                Return dcNumRS
            End Get
        End Property
        Public ReadOnly Property BarISASezIColumn() As DataColumn
            Get
                Return dcBarISASezI
            End Get
        End Property
        Public ReadOnly Property BarISASezIIColumn() As DataColumn
            Get
                Return dcBarISASezII
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevI
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIIColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevII
            End Get
        End Property
        Public ReadOnly Property TotImpSostScomputoIColumn() As DataColumn
            Get
                Return dcTotImpSostScomputoI
            End Get
        End Property
        Public ReadOnly Property TotImpSostScomputoIIColumn() As DataColumn
            Get
                Return dcTotImpSostScomputoII
            End Get
        End Property
        Public ReadOnly Property ReddGestSpettColumn() As DataColumn
            Get
                Return dcReddGestSpett
            End Get
        End Property
        Public ReadOnly Property ReddAttCommColumn() As DataColumn
            Get
                Return dcReddAttComm
            End Get
        End Property
        Public ReadOnly Property ReddPrevDivColumn() As DataColumn
            Get
                Return dcReddPrevDiv
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIbColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevIb
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIcColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevIc
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIdColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevId
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIIbColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevIIb
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIIcColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevIIc
            End Get
        End Property
        Public ReadOnly Property TotReddCassaPrevIIdColumn() As DataColumn
            Get
                Return dcTotReddCassaPrevIId
            End Get
        End Property
        Public ReadOnly Property CP3NumModColumn() As DataColumn
            Get
                Return dcCP3NumMod
            End Get
        End Property
        Public ReadOnly Property CP3TotImpColumn() As DataColumn
            Get
                Return dcCP3TotImp
            End Get
        End Property
        Public ReadOnly Property TotRedditoCPB_IColumn() As DataColumn
            Get
                Return dcTotRedditoCPB_I
            End Get
        End Property
        Public ReadOnly Property TotRedditoCPB_IIColumn() As DataColumn
            Get
                Return dcTotRedditoCPB_II
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_054Row
            Get
                Return CType(Me.Rows(index), _740_054Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_054DataTable = CType(MyBase.Clone, _740_054DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_054Row() As _740_054Row
            Return CType(Me.NewRow, _740_054Row)
        End Function

        Public Sub Remove_740_054Row(ByVal row As _740_054Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_054Row(ByVal row As _740_054Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_054Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_054Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_054Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_054Row)
        End Function

    End Class

    ''' <summary>
    ''' Representa la classe della generica riga della tabella _740_054
    ''' </summary>
    <DebuggerStepThrough()>
    Partial Public Class _740_054Row
        Inherits DataRowBase
        Private dt740_054 As _740_054DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_054 = CType(Me.Table, _740_054DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_054.FLAGColumn), dt740_054.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.FLAGColumn), Value, dt740_054.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_054.DatVarColumn), dt740_054.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.DatVarColumn), Value, dt740_054.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_054.OraVarColumn), dt740_054.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.OraVarColumn), Value, dt740_054.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_054.FlagEditColumn), dt740_054.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.FlagEditColumn), Value, dt740_054.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_054.ChiavePadreColumn), dt740_054.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.ChiavePadreColumn), Value, dt740_054.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_054.ChiaveCustomColumn), dt740_054.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_054.ChiaveCustomColumn), Value, dt740_054.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_H() As Short
            Get
                Return GetFieldShort(Me(dt740_054.Calc_HColumn), dt740_054.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_H della tabella 740_054", Value.ToString))
                Else
                    SetField(Me(dt740_054.Calc_HColumn), Value, dt740_054.Calc_HColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property RedMin() As Long
            Get
                Return GetFieldlong(Me(dt740_054.RedMinColumn), dt740_054.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.RedMinColumn), Value, dt740_054.RedMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.RedMinColumn), dt740_054.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCod1() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotCod1Column), dt740_054.TotCod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotCod1Column), Value, dt740_054.TotCod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotCod1Column), dt740_054.TotCod1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRedParCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotRedParCPBColumn), dt740_054.TotRedParCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotRedParCPBColumn), Value, dt740_054.TotRedParCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedParCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotRedParCPBColumn), dt740_054.TotRedParCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotPerPar() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerParColumn), dt740_054.TotPerParColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotPerParColumn), Value, dt740_054.TotPerParColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerPar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerParColumn), dt740_054.TotPerParColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCod1Perdite() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotCod1PerditeColumn), dt740_054.TotCod1PerditeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotCod1PerditeColumn), Value, dt740_054.TotCod1PerditeColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region
End Class

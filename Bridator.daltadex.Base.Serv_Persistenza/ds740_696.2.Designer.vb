Option Strict Off
Option Explicit On

Partial Public Class ds740_696
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_696DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property CalcEC18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcEC18
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa
            End Get
        End Property
        
        Public ReadOnly Property AliquotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesa_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa_2
            End Get
        End Property
        
        Public ReadOnly Property Aliquota_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota_2
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesa_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa_3
            End Get
        End Property
        
        Public ReadOnly Property Aliquota_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota_3
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesa_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa_4
            End Get
        End Property
        
        Public ReadOnly Property Aliquota_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota_4
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesa_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa_5
            End Get
        End Property
        
        Public ReadOnly Property Aliquota_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota_5
            End Get
        End Property
        
        Public ReadOnly Property Bar50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBar50
            End Get
        End Property
        
        Public ReadOnly Property Detr50RKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetr50RK
            End Get
        End Property
        
        Public ReadOnly Property P8ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8RO
            End Get
        End Property
        
        Public ReadOnly Property P8CalcTotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8CalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P8NoAbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8NoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property P8CostoAcqImmoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8CostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P8CapitaleMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8CapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P8InteressiPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8InteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P8OneriAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8OneriAccessori
            End Get
        End Property
        
        Public ReadOnly Property P8MutuoContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8MutuoContr
            End Get
        End Property
        
        Public ReadOnly Property P8ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8Man
            End Get
        End Property
        
        Public ReadOnly Property P8AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8Ali
            End Get
        End Property
        
        Public ReadOnly Property P8_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8_Calc
            End Get
        End Property
        
        Public ReadOnly Property P8BCalcTotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BCalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P8BNoAbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BNoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property P8BCostoAcqImmoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BCostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P8BCapitaleMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BCapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P8BInteressiPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BInteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P8BOneriAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BOneriAccessori
            End Get
        End Property
        
        Public ReadOnly Property P8BMutuoContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BMutuoContr
            End Get
        End Property
        
        Public ReadOnly Property P8BManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BMan
            End Get
        End Property
        
        Public ReadOnly Property P8BAliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8BAli
            End Get
        End Property
        
        Public ReadOnly Property P8B_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8B_Calc
            End Get
        End Property
        
        Public ReadOnly Property P8_NumInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8_NumIns
            End Get
        End Property
        
        Public ReadOnly Property P9RKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9RK
            End Get
        End Property
        
        Public ReadOnly Property CalcP9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcP9
            End Get
        End Property
        
        Public ReadOnly Property P9IntPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9IntPagati
            End Get
        End Property
        
        Public ReadOnly Property P9CapMutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9CapMuto
            End Get
        End Property
        
        Public ReadOnly Property P9SpRistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9SpRistr
            End Get
        End Property
        
        Public ReadOnly Property P9SpAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9SpAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property P9TotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9TotInt
            End Get
        End Property
        
        Public ReadOnly Property P9OneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9Oneri
            End Get
        End Property
        
        Public ReadOnly Property P9AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9Ali
            End Get
        End Property
        
        Public ReadOnly Property P10IntPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10IntPagati
            End Get
        End Property
        
        Public ReadOnly Property P10CapMutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10CapMuto
            End Get
        End Property
        
        Public ReadOnly Property P10SpRistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10SpRistr
            End Get
        End Property
        
        Public ReadOnly Property P10SpAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10SpAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property P10CapRimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10CapRimb
            End Get
        End Property
        
        Public ReadOnly Property P10CapNewMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10CapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P10OneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10Oneri
            End Get
        End Property
        
        Public ReadOnly Property CalcP10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcP10
            End Get
        End Property
        
        Public ReadOnly Property P10TotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10TotInt
            End Get
        End Property
        
        Public ReadOnly Property P10AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10Ali
            End Get
        End Property
        
        Public ReadOnly Property P10CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10Calc
            End Get
        End Property
        
        Public ReadOnly Property P10DetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10Det
            End Get
        End Property
        
        Public ReadOnly Property P10BIntPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BIntPagati
            End Get
        End Property
        
        Public ReadOnly Property P10BCapMutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BCapMuto
            End Get
        End Property
        
        Public ReadOnly Property P10BSpRistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BSpRistr
            End Get
        End Property
        
        Public ReadOnly Property P10BSpAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BSpAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property P10BCapRimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BCapRimb
            End Get
        End Property
        
        Public ReadOnly Property P10BCapNewMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BCapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P10BOneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BOneri
            End Get
        End Property
        
        Public ReadOnly Property CalcP10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcP10B
            End Get
        End Property
        
        Public ReadOnly Property P10BTotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BTotInt
            End Get
        End Property
        
        Public ReadOnly Property P10BAliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BAli
            End Get
        End Property
        
        Public ReadOnly Property P10BCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BCalc
            End Get
        End Property
        
        Public ReadOnly Property P10BDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10BDet
            End Get
        End Property
        
        Public ReadOnly Property P10_NumInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10_NumIns
            End Get
        End Property
        
        Public ReadOnly Property P11RKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP11RK
            End Get
        End Property
        
        Public ReadOnly Property P36PremiVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36PremiV
            End Get
        End Property
        
        Public ReadOnly Property P36ImportoDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36ImportoDetr
            End Get
        End Property
        
        Public ReadOnly Property P38PremiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP38PremiD
            End Get
        End Property
        
        Public ReadOnly Property P38ImportoDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP38ImportoDetr
            End Get
        End Property
        
        Public ReadOnly Property P39PremiRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP39PremiR
            End Get
        End Property
        
        Public ReadOnly Property P39ImportoDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP39ImportoDetr
            End Get
        End Property
        
        Public ReadOnly Property P14SpeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Spese
            End Get
        End Property
        
        Public ReadOnly Property P14AliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Aliq
            End Get
        End Property
        
        Public ReadOnly Property P15Imp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15Imp1
            End Get
        End Property
        
        Public ReadOnly Property P15Perc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15Perc1
            End Get
        End Property
        
        Public ReadOnly Property P15Imp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15Imp2
            End Get
        End Property
        
        Public ReadOnly Property P15Perc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15Perc2
            End Get
        End Property
        
        Public ReadOnly Property OnereDic2041Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOnereDic2041
            End Get
        End Property
        
        Public ReadOnly Property OnereSpe2041Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOnereSpe2041
            End Get
        End Property
        
        Public ReadOnly Property Oneri2041RKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri2041RK
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ProCodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProCodFis
            End Get
        End Property
        
        Public ReadOnly Property ProStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProStato
            End Get
        End Property
        
        Public ReadOnly Property Oneri20RKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri20RK
            End Get
        End Property
        
        Public ReadOnly Property Oneri42DaSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri42DaSC
            End Get
        End Property
        
        Public ReadOnly Property NumFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFam
            End Get
        End Property
        
        Public ReadOnly Property SpeMaxTeoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeMaxTeo
            End Get
        End Property
        
        Public ReadOnly Property CalcSpeMaxTeoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcSpeMaxTeo
            End Get
        End Property
        
        Public ReadOnly Property P12SpesaFiglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP12SpesaFiglio
            End Get
        End Property
        
        Public ReadOnly Property P12PercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP12Perc
            End Get
        End Property
        
        Public ReadOnly Property P12SpesaCFFiglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP12SpesaCFFiglio
            End Get
        End Property
        
        Public ReadOnly Property P16TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP16TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property P16PercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP16Perc
            End Get
        End Property
        
        Public ReadOnly Property P16CodFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP16CodFiscale
            End Get
        End Property
        
        Public ReadOnly Property P16DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP16DatNas
            End Get
        End Property
        
        Public ReadOnly Property SpeAccoIrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAccoIrpef
            End Get
        End Property
        
        Public ReadOnly Property Oneri71ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri71RO
            End Get
        End Property
        
        Public ReadOnly Property Oneri76ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneri76RO
            End Get
        End Property
        
        Public ReadOnly Property P40TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP40TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property P40PercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP40Perc
            End Get
        End Property
        
        Public ReadOnly Property ImportoxZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImportoxZoom
            End Get
        End Property
        
        Public ReadOnly Property SpesaDetraibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesaDetraibile
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_696Row
            Get
                Return CType(Me.Rows(index),_740_696Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_696DataTable = CType(MyBase.Clone,_740_696DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_696Row() As _740_696Row
            Return CType(Me.NewRow,_740_696Row)
        End Function
        
        Public Sub Remove_740_696Row(ByVal row As _740_696Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_696Row(ByVal row As _740_696Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_696Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_696Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_696Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_696Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Partial Class _740_696Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_696 As _740_696DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_696 = CType(Me.Table,_740_696DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.FLAGColumn), Me.dt740_696.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.FLAGColumn), value, Me.dt740_696.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.DatVarColumn), Me.dt740_696.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.DatVarColumn), value, Me.dt740_696.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.OraVarColumn), Me.dt740_696.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.OraVarColumn), value, Me.dt740_696.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.FlagEditColumn), Me.dt740_696.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.FlagEditColumn), value, Me.dt740_696.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.ChiavePadreDicColumn), Me.dt740_696.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.ChiavePadreDicColumn), value, Me.dt740_696.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.ChiavePadreCustomColumn), Me.dt740_696.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.ChiavePadreCustomColumn), value, Me.dt740_696.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.ChiaveCustomColumn), Me.dt740_696.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.ChiaveCustomColumn), value, Me.dt740_696.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.CalcoloColumn), Me.dt740_696.CalcoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Int16)(Me(Me.dt740_696.CalcoloColumn), value, Me.dt740_696.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodOnere() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.CodOnereColumn), Me.dt740_696.CodOnereColumn.ColumnName)
            End Get
            Set
                If Not ("|" & "0|8|9|10|11|12|13|14|15|16|17|18|20|21|22|24|25|26|27|28|29|30|31|32|33|35|36|38|39|40|43|44|45|46|47|61|62|71|76|81|99" & "|").Contains("|" & value.ToString & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodOnere della tabella 740_696", value.ToString))
                Else
                    Me.SetField(Of Int16)(Me(Me.dt740_696.CodOnereColumn), value, Me.dt740_696.CodOnereColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public ReadOnly Property OnereDic([bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.OnereDicColumn), Me.dt740_696.OnereDicColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property OnereDic() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.OnereDicColumn), Me.dt740_696.OnereDicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_696.OnereDicColumn), value, Me.dt740_696.OnereDicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OnereSpe([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.OnereSpeColumn), Me.dt740_696.OnereSpeColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property OnereSpe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.OnereSpeColumn), Me.dt740_696.OnereSpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_696.OnereSpeColumn), value, Me.dt740_696.OnereSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriOneri([bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.AltriOneriColumn), Me.dt740_696.AltriOneriColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property AltriOneri() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.AltriOneriColumn), Me.dt740_696.AltriOneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_696.AltriOneriColumn), value, Me.dt740_696.AltriOneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriOneriSC([bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.AltriOneriSCColumn), Me.dt740_696.AltriOneriSCColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property AltriOneriSC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.AltriOneriSCColumn), Me.dt740_696.AltriOneriSCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_696.AltriOneriSCColumn), value, Me.dt740_696.AltriOneriSCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Detr36RK([bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Detr36RKColumn), Me.dt740_696.Detr36RKColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property Detr36RK() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Detr36RKColumn), Me.dt740_696.Detr36RKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_696.Detr36RKColumn), value, Me.dt740_696.Detr36RKColumn.ColumnName)
            End Set
        End Property
        
        Public Property BarCost() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.BarCostColumn), Me.dt740_696.BarCostColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_696.BarCostColumn), value, Me.dt740_696.BarCostColumn.ColumnName)
            End Set
        End Property
        
        Public Property CostRK() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.CostRKColumn), Me.dt740_696.CostRKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_696.CostRKColumn), value, Me.dt740_696.CostRKColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

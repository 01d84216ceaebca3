Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_012
	Inherits DataSetBase
	
	
	Partial Public Class _740_012DataTable
		Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property ImpSost23_Q14_3Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q14_3
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q19_3Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q19_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q14_2Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q14_2
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q19_2Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q19_2
            End Get
        End Property

        Public ReadOnly Property ImpSost24_TR5_2Column() As DataColumn
            Get
                Return Me.dcImpSost24_TR5_2
            End Get
        End Property

        Public ReadOnly Property ImpSost24_T105_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_T105_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Cripto_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_Cripto_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_M_SezX_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_M_SezX_3
            End Get
        End Property

        Public ReadOnly Property TotSaldoColumn() As DataColumn
            Get
                Return Me.dcTotSaldo
            End Get
        End Property

        Public ReadOnly Property TotCreDimIColumn() As DataColumn
            Get
                Return Me.dcTotCreDimI
            End Get
        End Property

        Public ReadOnly Property TotVersIColumn() As DataColumn
            Get
                Return Me.dcTotVersI
            End Get
        End Property

        Public ReadOnly Property Acc2IrpefColumn() As DataColumn
            Get
                Return Me.dcAcc2Irpef
            End Get
        End Property

        Public ReadOnly Property Acc2RatIvsColumn() As DataColumn
            Get
                Return Me.dcAcc2RatIvs
            End Get
        End Property

        Public ReadOnly Property Acc2RatIvsCColumn() As DataColumn
            Get
                Return Me.dcAcc2RatIvsC
            End Get
        End Property

        Public ReadOnly Property Acc2RatConColumn() As DataColumn
            Get
                Return Me.dcAcc2RatCon
            End Get
        End Property

        Public ReadOnly Property IIAccRM_IICColumn() As DataColumn
            Get
                Return Me.dcIIAccRM_IIC
            End Get
        End Property

        Public ReadOnly Property IIAccRW6Column() As DataColumn
            Get
                Return Me.dcIIAccRW6
            End Get
        End Property

        Public ReadOnly Property IIAccRW7Column() As DataColumn
            Get
                Return Me.dcIIAccRW7
            End Get
        End Property

        Public ReadOnly Property IIAccRW8Column() As DataColumn
            Get
                Return Me.dcIIAccRW8
            End Get
        End Property

        Public ReadOnly Property IIAccTassaEticaColumn() As DataColumn
            Get
                Return Me.dcIIAccTassaEtica
            End Get
        End Property

        Public ReadOnly Property IIAccContrMinColumn() As DataColumn
            Get
                Return Me.dcIIAccContrMin
            End Get
        End Property

        Public ReadOnly Property IIAccDaVersColumn() As DataColumn
            Get
                Return Me.dcIIAccDaVers
            End Get
        End Property

        Public ReadOnly Property SostM37_IIAccColumn() As DataColumn
            Get
                Return Me.dcSostM37_IIAcc
            End Get
        End Property

        Public ReadOnly Property SostMX_NovColumn() As DataColumn
            Get
                Return Me.dcSostMX_Nov
            End Get
        End Property

        Public ReadOnly Property SostT116_2Column() As DataColumn
            Get
                Return Me.dcSostT116_2
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q92_6Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q92_6
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q93_6Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q93_6
            End Get
        End Property

        Public ReadOnly Property TotIIAccColumn() As DataColumn
            Get
                Return Me.dcTotIIAcc
            End Get
        End Property

        Public ReadOnly Property TotCreDimIIColumn() As DataColumn
            Get
                Return Me.dcTotCreDimII
            End Get
        End Property

        Public ReadOnly Property TotVersIIColumn() As DataColumn
            Get
                Return Me.dcTotVersII
            End Get
        End Property

        Public ReadOnly Property TotDovutoColumn() As DataColumn
            Get
                Return Me.dcTotDovuto
            End Get
        End Property

        Public ReadOnly Property ImpSost22_Q14_5Column() As DataColumn
            Get
                Return Me.dcImpSost22_Q14_5
            End Get
        End Property

        Public ReadOnly Property ImpSost22_Tass_5Column() As DataColumn
            Get
                Return Me.dcImpSost22_Tass_5
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q14_4Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q14_4
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q14_5Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q14_5
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Tass_4Column() As DataColumn
            Get
                Return Me.dcImpSost23_Tass_4
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Tass_5Column() As DataColumn
            Get
                Return Me.dcImpSost23_Tass_5
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q14_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q14_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q14_4Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q14_4
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q14_5Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q14_5
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q19_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_Q19_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Q19_3_RidColumn() As DataColumn
            Get
                Return Me.dcImpSost24_Q19_3_Rid
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Tass_3Column() As DataColumn
            Get
                Return Me.dcImpSost24_Tass_3
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Tass_4Column() As DataColumn
            Get
                Return Me.dcImpSost24_Tass_4
            End Get
        End Property

        Public ReadOnly Property ImpSost24_Tass_5Column() As DataColumn
            Get
                Return Me.dcImpSost24_Tass_5
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q14_2Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q14_2
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q14_3Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q14_3
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q14_4Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q14_4
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q14_5Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q14_5
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q29_2Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q29_2
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q29_3Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q29_3
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Q29_4Column() As DataColumn
            Get
                Return Me.dcImpSost25_Q29_4
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Tass_2Column() As DataColumn
            Get
                Return Me.dcImpSost25_Tass_2
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Tass_3Column() As DataColumn
            Get
                Return Me.dcImpSost25_Tass_3
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Tass_4Column() As DataColumn
            Get
                Return Me.dcImpSost25_Tass_4
            End Get
        End Property

        Public ReadOnly Property ImpSost25_Tass_5Column() As DataColumn
            Get
                Return Me.dcImpSost25_Tass_5
            End Get
        End Property

        Public ReadOnly Property ImpSost25_RM_SezX_3Column() As DataColumn
            Get
                Return Me.dcImpSost25_RM_SezX_3
            End Get
        End Property

        Public ReadOnly Property ImpSost25_T116_3Column() As DataColumn
            Get
                Return Me.dcImpSost25_T116_3
            End Get
        End Property

        Public ReadOnly Property AnnotazioniColumn() As DataColumn
            Get
                Return Me.dcAnnotazioni
            End Get
        End Property

        Public ReadOnly Property Calc_CamColumn() As DataColumn
            Get
                Return Me.dcCalc_Cam
            End Get
        End Property

        Public ReadOnly Property TipoSezColumn() As DataColumn
            Get
                Return Me.dcTipoSez
            End Get
        End Property

        Public ReadOnly Property IscrittoColumn() As DataColumn
            Get
                Return Me.dcIscritto
            End Get
        End Property

        Public ReadOnly Property IscrittoREAColumn() As DataColumn
            Get
                Return Me.dcIscrittoREA
            End Get
        End Property

        Public ReadOnly Property CodEnteLocColumn() As DataColumn
            Get
                Return Me.dcCodEnteLoc
            End Get
        End Property

        Public ReadOnly Property TipoCategColumn() As DataColumn
            Get
                Return Me.dcTipoCateg
            End Get
        End Property

        Public ReadOnly Property TipoSoggColumn() As DataColumn
            Get
                Return Me.dcTipoSogg
            End Get
        End Property

        Public ReadOnly Property ConfFattColumn() As DataColumn
            Get
                Return Me.dcConfFatt
            End Get
        End Property

        Public ReadOnly Property E_FatturatoColumn() As DataColumn
            Get
                Return Me.dcE_Fatturato
            End Get
        End Property

        Public ReadOnly Property DirCamDovutoColumn() As DataColumn
            Get
                Return Me.dcDirCamDovuto
            End Get
        End Property

        Public ReadOnly Property PagatoColumn() As DataColumn
            Get
                Return Me.dcPagato
            End Get
        End Property

        Public ReadOnly Property DirCamVersColumn() As DataColumn
            Get
                Return Me.dcDirCamVers
            End Get
        End Property

        Public ReadOnly Property DirAnnuoColumn() As DataColumn
            Get
                Return Me.dcDirAnnuo
            End Get
        End Property

        Public ReadOnly Property DirAnnuoTotColumn() As DataColumn
            Get
                Return Me.dcDirAnnuoTot
            End Get
        End Property

        Public ReadOnly Property PercMaggColumn() As DataColumn
            Get
                Return Me.dcPercMagg
            End Get
        End Property

        Public ReadOnly Property ImpMaggColumn() As DataColumn
            Get
                Return Me.dcImpMagg
            End Get
        End Property

        Public ReadOnly Property DirCamVersSedeColumn() As DataColumn
            Get
                Return Me.dcDirCamVersSede
            End Get
        End Property

        Public ReadOnly Property NumUniLocColumn() As DataColumn
            Get
                Return Me.dcNumUniLoc
            End Get
        End Property

        Public ReadOnly Property DirCamDovLocColumn() As DataColumn
            Get
                Return Me.dcDirCamDovLoc
            End Get
        End Property

        Public ReadOnly Property SalIrpefPColumn() As DataColumn
            Get
                Return Me.dcSalIrpefP
            End Get
        End Property

        Public ReadOnly Property AddRegPColumn() As DataColumn
            Get
                Return Me.dcAddRegP
            End Get
        End Property

        Public ReadOnly Property AddComPColumn() As DataColumn
            Get
                Return Me.dcAddComP
            End Get
        End Property

        Public ReadOnly Property AccAddComPColumn() As DataColumn
            Get
                Return Me.dcAccAddComP
            End Get
        End Property

        Public ReadOnly Property SalIrapPColumn() As DataColumn
            Get
                Return Me.dcSalIrapP
            End Get
        End Property

        Public ReadOnly Property Ac1IrpefPColumn() As DataColumn
            Get
                Return Me.dcAc1IrpefP
            End Get
        End Property

        Public ReadOnly Property Ac1IrapPColumn() As DataColumn
            Get
                Return Me.dcAc1IrapP
            End Get
        End Property

        Public ReadOnly Property IvsTitPColumn() As DataColumn
            Get
                Return Me.dcIvsTitP
            End Get
        End Property

        Public ReadOnly Property IvsColPColumn() As DataColumn
            Get
                Return Me.dcIvsColP
            End Get
        End Property

        Public ReadOnly Property SalIvsTitPColumn() As DataColumn
            Get
                Return Me.dcSalIvsTitP
            End Get
        End Property

        Public ReadOnly Property Ac1IvsTitPColumn() As DataColumn
            Get
                Return Me.dcAc1IvsTitP
            End Get
        End Property

        Public ReadOnly Property SalIvsColPColumn() As DataColumn
            Get
                Return Me.dcSalIvsColP
            End Get
        End Property

        Public ReadOnly Property Ac1IvsColPColumn() As DataColumn
            Get
                Return Me.dcAc1IvsColP
            End Get
        End Property

        Public ReadOnly Property SalContPrevPColumn() As DataColumn
            Get
                Return Me.dcSalContPrevP
            End Get
        End Property

        Public ReadOnly Property Ac1ContPrevPColumn() As DataColumn
            Get
                Return Me.dcAc1ContPrevP
            End Get
        End Property

        Public ReadOnly Property SalAltreImpPColumn() As DataColumn
            Get
                Return Me.dcSalAltreImpP
            End Get
        End Property

        Public ReadOnly Property TotSalPColumn() As DataColumn
            Get
                Return Me.dcTotSalP
            End Get
        End Property

        Public ReadOnly Property TotCreDimIPColumn() As DataColumn
            Get
                Return Me.dcTotCreDimIP
            End Get
        End Property

        Public ReadOnly Property TotVersIPColumn() As DataColumn
            Get
                Return Me.dcTotVersIP
            End Get
        End Property

        Public ReadOnly Property Ac2IrpefPColumn() As DataColumn
            Get
                Return Me.dcAc2IrpefP
            End Get
        End Property

        Public ReadOnly Property Ac2IrapPColumn() As DataColumn
            Get
                Return Me.dcAc2IrapP
            End Get
        End Property

        Public ReadOnly Property Ac2IvsTitPColumn() As DataColumn
            Get
                Return Me.dcAc2IvsTitP
            End Get
        End Property

        Public ReadOnly Property Ac2IvsColPColumn() As DataColumn
            Get
                Return Me.dcAc2IvsColP
            End Get
        End Property

        Public ReadOnly Property Ac2ContPrevPColumn() As DataColumn
            Get
                Return Me.dcAc2ContPrevP
            End Get
        End Property

        Public ReadOnly Property Ac2AltreImpPColumn() As DataColumn
            Get
                Return Me.dcAc2AltreImpP
            End Get
        End Property

        Public ReadOnly Property TotAccIIPColumn() As DataColumn
            Get
                Return Me.dcTotAccIIP
            End Get
        End Property

        Public ReadOnly Property TotCreDimIIPColumn() As DataColumn
            Get
                Return Me.dcTotCreDimIIP
            End Get
        End Property

        Public ReadOnly Property TotVersIIPColumn() As DataColumn
            Get
                Return Me.dcTotVersIIP
            End Get
        End Property

        Public ReadOnly Property TotVersPColumn() As DataColumn
            Get
                Return Me.dcTotVersP
            End Get
        End Property

        Public ReadOnly Property SalIrpefDColumn() As DataColumn
            Get
                Return Me.dcSalIrpefD
            End Get
        End Property

        Public ReadOnly Property AddRegDColumn() As DataColumn
            Get
                Return Me.dcAddRegD
            End Get
        End Property

        Public ReadOnly Property AddComDColumn() As DataColumn
            Get
                Return Me.dcAddComD
            End Get
        End Property

        Public ReadOnly Property AccAddComDColumn() As DataColumn
            Get
                Return Me.dcAccAddComD
            End Get
        End Property

        Public ReadOnly Property SalIrapDColumn() As DataColumn
            Get
                Return Me.dcSalIrapD
            End Get
        End Property

        Public ReadOnly Property Ac1IrpefDColumn() As DataColumn
            Get
                Return Me.dcAc1IrpefD
            End Get
        End Property

        Public ReadOnly Property Ac1IrapDColumn() As DataColumn
            Get
                Return Me.dcAc1IrapD
            End Get
        End Property

        Public ReadOnly Property IvaParamDColumn() As DataColumn
            Get
                Return Me.dcIvaParamD
            End Get
        End Property

        Public ReadOnly Property IvaStudiDColumn() As DataColumn
            Get
                Return Me.dcIvaStudiD
            End Get
        End Property

        Public ReadOnly Property MagIvaStudiDColumn() As DataColumn
            Get
                Return Me.dcMagIvaStudiD
            End Get
        End Property

        Public ReadOnly Property IvsTitDColumn() As DataColumn
            Get
                Return Me.dcIvsTitD
            End Get
        End Property

        Public ReadOnly Property IvsColDColumn() As DataColumn
            Get
                Return Me.dcIvsColD
            End Get
        End Property

        Public ReadOnly Property SalIvsTitDColumn() As DataColumn
            Get
                Return Me.dcSalIvsTitD
            End Get
        End Property

        Public ReadOnly Property Ac1IvsTitDColumn() As DataColumn
            Get
                Return Me.dcAc1IvsTitD
            End Get
        End Property

        Public ReadOnly Property SalIvsColDColumn() As DataColumn
            Get
                Return Me.dcSalIvsColD
            End Get
        End Property

        Public ReadOnly Property Ac1IvsColDColumn() As DataColumn
            Get
                Return Me.dcAc1IvsColD
            End Get
        End Property

        Public ReadOnly Property SalContPrevDColumn() As DataColumn
            Get
                Return Me.dcSalContPrevD
            End Get
        End Property

        Public ReadOnly Property Ac1ContPrevDColumn() As DataColumn
            Get
                Return Me.dcAc1ContPrevD
            End Get
        End Property

        Public ReadOnly Property SalAltreImpDColumn() As DataColumn
            Get
                Return Me.dcSalAltreImpD
            End Get
        End Property

        Public ReadOnly Property TotSalDColumn() As DataColumn
            Get
                Return Me.dcTotSalD
            End Get
        End Property

        Public ReadOnly Property TotCreDimIDColumn() As DataColumn
            Get
                Return Me.dcTotCreDimID
            End Get
        End Property

        Public ReadOnly Property TotVersIDColumn() As DataColumn
            Get
                Return Me.dcTotVersID
            End Get
        End Property

        Public ReadOnly Property Ac2IrpefDColumn() As DataColumn
            Get
                Return Me.dcAc2IrpefD
            End Get
        End Property

        Public ReadOnly Property Ac2IrapDColumn() As DataColumn
            Get
                Return Me.dcAc2IrapD
            End Get
        End Property

        Public ReadOnly Property Ac2IvsTitDColumn() As DataColumn
            Get
                Return Me.dcAc2IvsTitD
            End Get
        End Property

        Public ReadOnly Property Ac2IvsColDColumn() As DataColumn
            Get
                Return Me.dcAc2IvsColD
            End Get
        End Property

        Public ReadOnly Property Ac2ContPrevDColumn() As DataColumn
            Get
                Return Me.dcAc2ContPrevD
            End Get
        End Property

        Public ReadOnly Property Ac2AltreImpDColumn() As DataColumn
            Get
                Return Me.dcAc2AltreImpD
            End Get
        End Property

        Public ReadOnly Property TotAccIIDColumn() As DataColumn
            Get
                Return Me.dcTotAccIID
            End Get
        End Property

        Public ReadOnly Property TotCreDimIIDColumn() As DataColumn
            Get
                Return Me.dcTotCreDimIID
            End Get
        End Property

        Public ReadOnly Property TotVersIIDColumn() As DataColumn
            Get
                Return Me.dcTotVersIID
            End Get
        End Property

        Public ReadOnly Property TotVersDColumn() As DataColumn
            Get
                Return Me.dcTotVersD
            End Get
        End Property

        Public ReadOnly Property Calcolo_CSColumn() As DataColumn
            Get
                Return Me.dcCalcolo_CS
            End Get
        End Property

        Public ReadOnly Property SaldoIrpefDicOrigColumn() As DataColumn
            Get
                Return Me.dcSaldoIrpefDicOrig
            End Get
        End Property

        Public ReadOnly Property AddComDicOrigColumn() As DataColumn
            Get
                Return Me.dcAddComDicOrig
            End Get
        End Property

        Public ReadOnly Property AddRegDicOrigColumn() As DataColumn
            Get
                Return Me.dcAddRegDicOrig
            End Get
        End Property

        Public ReadOnly Property SaldoIrpef_CSColumn() As DataColumn
            Get
                Return Me.dcSaldoIrpef_CS
            End Get
        End Property

        Public ReadOnly Property AddCom_CSColumn() As DataColumn
            Get
                Return Me.dcAddCom_CS
            End Get
        End Property

        Public ReadOnly Property AddReg_CSColumn() As DataColumn
            Get
                Return Me.dcAddReg_CS
            End Get
        End Property

        Public ReadOnly Property TotImpSost_CSColumn() As DataColumn
            Get
                Return Me.dcTotImpSost_CS
            End Get
        End Property

        Public ReadOnly Property TotImpReg_CSColumn() As DataColumn
            Get
                Return Me.dcTotImpReg_CS
            End Get
        End Property

        Public ReadOnly Property TotImpBol_CSColumn() As DataColumn
            Get
                Return Me.dcTotImpBol_CS
            End Get
        End Property

        Public ReadOnly Property AltriImp1Column() As DataColumn
            Get
                Return Me.dcAltriImp1
            End Get
        End Property

        Public ReadOnly Property AltriImp2Column() As DataColumn
            Get
                Return Me.dcAltriImp2
            End Get
        End Property

        Public ReadOnly Property Totale1Column() As DataColumn
            Get
                Return Me.dcTotale1
            End Get
        End Property

        Public ReadOnly Property Totale2Column() As DataColumn
            Get
                Return Me.dcTotale2
            End Get
        End Property

        Public ReadOnly Property RispImpostaColumn() As DataColumn
            Get
                Return Me.dcRispImposta
            End Get
        End Property

        Public ReadOnly Property ApplOpzioneColumn() As DataColumn
            Get
                Return Me.dcApplOpzione
            End Get
        End Property

        Public ReadOnly Property PratoColumn() As DataColumn
            Get
                Return Me.dcPrato
            End Get
        End Property

        Public ReadOnly Property CreRit_RFColumn() As DataColumn
            Get
                Return Me.dcCreRit_RF
            End Get
        End Property

        Public ReadOnly Property CreRit_RGColumn() As DataColumn
            Get
                Return Me.dcCreRit_RG
            End Get
        End Property

        Public ReadOnly Property CreRit_RDColumn() As DataColumn
            Get
                Return Me.dcCreRit_RD
            End Get
        End Property

        Public ReadOnly Property X58EccColumn() As DataColumn
            Get
                Return Me.dcX58Ecc
            End Get
        End Property

        Public ReadOnly Property X58CompF24Column() As DataColumn
            Get
                Return Me.dcX58CompF24
            End Get
        End Property

        Public ReadOnly Property X58RitColumn() As DataColumn
            Get
                Return Me.dcX58Rit
            End Get
        End Property

        Public ReadOnly Property X58RimbColumn() As DataColumn
            Get
                Return Me.dcX58Rimb
            End Get
        End Property

        Public ReadOnly Property X58CompColumn() As DataColumn
            Get
                Return Me.dcX58Comp
            End Get
        End Property

        Public ReadOnly Property TotSez_IVColumn() As DataColumn
            Get
                Return Me.dcTotSez_IV
            End Get
        End Property

        Public ReadOnly Property NumModSezIVColumn() As DataColumn
            Get
                Return Me.dcNumModSezIV
            End Get
        End Property

        Public ReadOnly Property IRatConRifSpoColumn() As DataColumn
            Get
                Return Me.dcIRatConRifSpo
            End Get
        End Property

        Public ReadOnly Property Acc2RatConRifSpoColumn() As DataColumn
            Get
                Return Me.dcAcc2RatConRifSpo
            End Get
        End Property

        Public ReadOnly Property MaggIrpefCPBadesColumn() As DataColumn
            Get
                Return Me.dcMaggIrpefCPBades
            End Get
        End Property

        Public ReadOnly Property MaggIrpefCPBdaRHColumn() As DataColumn
            Get
                Return Me.dcMaggIrpefCPBdaRH
            End Get
        End Property

        Public ReadOnly Property MaggIrpefCPBColumn() As DataColumn
            Get
                Return Me.dcMaggIrpefCPB
            End Get
        End Property

        Public ReadOnly Property MaggAccImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcMaggAccImpSostCPB
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

		Default Public ReadOnly Property Item(ByVal index As Integer) As _740_012Row
			Get
                Return CType(Me.Rows(index), _740_012Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
            Dim cln As _740_012DataTable = CType(MyBase.Clone, _740_012DataTable)
			Call cln.InitVars
			Return cln
		End Function
		
		Public Function New_740_012Row() As _740_012Row
            Return CType(Me.NewRow, _740_012Row)
		End Function
		
		Public Sub Remove_740_012Row(ByVal row As _740_012Row)
            Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_740_012Row(ByVal row As _740_012Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_012Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_012Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_012Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_012Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_012Row
        Inherits DataRowBase

        Private dt740_012 As _740_012DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_012 = CType(Me.Table, _740_012DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.FLAGColumn), Me.dt740_012.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.FLAGColumn), Value, Me.dt740_012.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.DatVarColumn), Me.dt740_012.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.DatVarColumn), Value, Me.dt740_012.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.OraVarColumn), Me.dt740_012.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.OraVarColumn), Value, Me.dt740_012.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.FlagEditColumn), Me.dt740_012.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.FlagEditColumn), Value, Me.dt740_012.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.ChiavePadreColumn), Me.dt740_012.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.ChiavePadreColumn), Value, Me.dt740_012.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.ChiaveCustomColumn), Me.dt740_012.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.ChiaveCustomColumn), Value, Me.dt740_012.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_X() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_012.Calc_XColumn), Me.dt740_012.Calc_XColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If ("0|1").Contains(Value.ToString) Then
                    SetField(Me(Me.dt740_012.Calc_XColumn), Value, Me.dt740_012.Calc_XColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_X della tabella 740_012", Value.ToString))
                End If
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.ForzaQuadroColumn), Me.dt740_012.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.ForzaQuadroColumn), Value, Me.dt740_012.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property IniUtiCre() As String
            Get
                Return GetFieldString(Me(Me.dt740_012.IniUtiCreColumn), Me.dt740_012.IniUtiCreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_012.IniUtiCreColumn), Value, Me.dt740_012.IniUtiCreColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

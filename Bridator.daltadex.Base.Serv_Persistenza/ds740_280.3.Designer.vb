Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Collections
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Runtime.CompilerServices

Partial Public Class ds740_280
    Inherits DataSetBase
    
    Partial Public Class _740_280DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        Public ReadOnly Property AltreSpProfEstColumn() As DataColumn
            Get
                Return Me.dcAltreSpProfEst
            End Get
        End Property
        
        Public ReadOnly Property AltreSpCoCoCoColumn() As DataColumn
            Get
                Return Me.dcAltreSpCoCoCo
            End Get
        End Property
        
        Public ReadOnly Property AltreSpLavDipColumn() As DataColumn
            Get
                Return Me.dcAltreSpLavDip
            End Get
        End Property
        
        Public ReadOnly Property SpBeni516EuroColumn() As DataColumn
            Get
                Return Me.dcSpBeni516Euro
            End Get
        End Property
        
        Public ReadOnly Property AmmBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAmmBeniStrum
            End Get
        End Property
        
        Public ReadOnly Property AltreQuoteAmmColumn() As DataColumn
            Get
                Return Me.dcAltreQuoteAmm
            End Get
        End Property
        
        Public ReadOnly Property AccantonamentiColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti
            End Get
        End Property
        
        Public ReadOnly Property AltriOneriGestColumn() As DataColumn
            Get
                Return Me.dcAltriOneriGest
            End Get
        End Property
        
        Public ReadOnly Property AssSoloLavoroColumn() As DataColumn
            Get
                Return Me.dcAssSoloLavoro
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegColumn() As DataColumn
            Get
                Return Me.dcAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property AltroGestFinColumn() As DataColumn
            Get
                Return Me.dcAltroGestFin
            End Get
        End Property
        
        Public ReadOnly Property AltriIntOneriFinColumn() As DataColumn
            Get
                Return Me.dcAltriIntOneriFin
            End Get
        End Property
        
        Public ReadOnly Property BeniLocFinColumn() As DataColumn
            Get
                Return Me.dcBeniLocFin
            End Get
        End Property
        
        Public ReadOnly Property AltriBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAltriBeniStrum
            End Get
        End Property
        
        Public ReadOnly Property ContrAmmSociColumn() As DataColumn
            Get
                Return Me.dcContrAmmSoci
            End Get
        End Property
        
        Public ReadOnly Property CanoniB_StrumColumn() As DataColumn
            Get
                Return Me.dcCanoniB_Strum
            End Get
        End Property
        
        Public ReadOnly Property Ricavi_TotColumn() As DataColumn
            Get
                Return Me.dcRicavi_Tot
            End Get
        End Property
        
        Public ReadOnly Property RicaviColumn() As DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property
        
        Public ReadOnly Property AltriProvColumn() As DataColumn
            Get
                Return Me.dcAltriProv
            End Get
        End Property
        
        Public ReadOnly Property AltriProvPosTotColumn() As DataColumn
            Get
                Return Me.dcAltriProvPosTot
            End Get
        End Property
        
        Public ReadOnly Property EsIniOpereColumn() As DataColumn
            Get
                Return Me.dcEsIniOpere
            End Get
        End Property
        
        Public ReadOnly Property RimFinOpereColumn() As DataColumn
            Get
                Return Me.dcRimFinOpere
            End Get
        End Property
        
        Public ReadOnly Property EsIniMerci_TotTotColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_TotTot
            End Get
        End Property
        
        Public ReadOnly Property EsIniMerci_TotColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property RimFinMerci_TotColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property SpeAcqServiziCalcColumn() As DataColumn
            Get
                Return Me.dcSpeAcqServiziCalc
            End Get
        End Property
        
        Public ReadOnly Property EsIniMerci_MinColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_Min
            End Get
        End Property
        
        Public ReadOnly Property RimFinMerci_TotTotColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_TotTot
            End Get
        End Property
        
        Public ReadOnly Property RimFinMerci_MinColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_Min
            End Get
        End Property
        
        Public ReadOnly Property TotCostiMaterieColumn() As DataColumn
            Get
                Return Me.dcTotCostiMaterie
            End Get
        End Property
        
        Public ReadOnly Property AltriCostiServCalcColumn() As DataColumn
            Get
                Return Me.dcAltriCostiServCalc
            End Get
        End Property
        
        Public ReadOnly Property CostoGodiColumn() As DataColumn
            Get
                Return Me.dcCostoGodi
            End Get
        End Property
        
        Public ReadOnly Property SpeseLavDipColumn() As DataColumn
            Get
                Return Me.dcSpeseLavDip
            End Get
        End Property
        
        Public ReadOnly Property QuoAmmSpeColumn() As DataColumn
            Get
                Return Me.dcQuoAmmSpe
            End Get
        End Property
        
        Public ReadOnly Property Accantonamenti_TotColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti_Tot
            End Get
        End Property
        
        Public ReadOnly Property Accantonamenti_IndColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti_Ind
            End Get
        End Property
        
        Public ReadOnly Property OneriDiversiColumn() As DataColumn
            Get
                Return Me.dcOneriDiversi
            End Get
        End Property
        
        Public ReadOnly Property GestioneFinCalcColumn() As DataColumn
            Get
                Return Me.dcGestioneFinCalc
            End Get
        End Property
        
        Public ReadOnly Property InteressiFinCalcColumn() As DataColumn
            Get
                Return Me.dcInteressiFinCalc
            End Get
        End Property
        
        Public ReadOnly Property ValBeniStrColumn() As DataColumn
            Get
                Return Me.dcValBeniStr
            End Get
        End Property
        
        Public ReadOnly Property QuadraturaColumn() As DataColumn
            Get
                Return Me.dcQuadratura
            End Get
        End Property
        
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property
        
        Public ReadOnly Property TerFabbImpoColumn() As DataColumn
            Get
                Return Me.dcTerFabbImpo
            End Get
        End Property
        
        Public ReadOnly Property TerFabbImpo_FlagColumn() As DataColumn
            Get
                Return Me.dcTerFabbImpo_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdCreditiDedColumn() As DataColumn
            Get
                Return Me.dcPerdCreditiDed
            End Get
        End Property
        
        Public ReadOnly Property PerdCredDed_FlagColumn() As DataColumn
            Get
                Return Me.dcPerdCredDed_Flag
            End Get
        End Property
        
        Public ReadOnly Property AltriCompPosDaRedColumn() As DataColumn
            Get
                Return Me.dcAltriCompPosDaRed
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegRed_FlagColumn() As DataColumn
            Get
                Return Me.dcAltriCompNegRed_Flag
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegDaRedColumn() As DataColumn
            Get
                Return Me.dcAltriCompNegDaRed
            End Get
        End Property
        
        Public ReadOnly Property ErogLibDaContabColumn() As DataColumn
            Get
                Return Me.dcErogLibDaContab
            End Get
        End Property
        
        Public ReadOnly Property ErogLibIndedColumn() As DataColumn
            Get
                Return Me.dcErogLibInded
            End Get
        End Property
        
        Public ReadOnly Property ErogLibDedColumn() As DataColumn
            Get
                Return Me.dcErogLibDed
            End Get
        End Property
        
        Public ReadOnly Property IntPass_Ind_FlagColumn() As DataColumn
            Get
                Return Me.dcIntPass_Ind_Flag
            End Get
        End Property
        
        Public ReadOnly Property BeniDistrAggioColumn() As DataColumn
            Get
                Return Me.dcBeniDistrAggio
            End Get
        End Property
        
        Public ReadOnly Property Maggiorazioni_FlagColumn() As DataColumn
            Get
                Return Me.dcMaggiorazioni_Flag
            End Get
        End Property
        
        Public ReadOnly Property MaggiorazioniColumn() As DataColumn
            Get
                Return Me.dcMaggiorazioni
            End Get
        End Property
        
        Public ReadOnly Property TrasferimentiColumn() As DataColumn
            Get
                Return Me.dcTrasferimenti
            End Get
        End Property
        
        Public ReadOnly Property MinusvalenzeF23Column() As DataColumn
            Get
                Return Me.dcMinusvalenzeF23
            End Get
        End Property
        
        Public ReadOnly Property AccTFRFondiColumn() As DataColumn
            Get
                Return Me.dcAccTFRFondi
            End Get
        End Property
        
        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcEsenteIva
            End Get
        End Property
        
        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return Me.dcVolAff
            End Get
        End Property
        
        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return Me.dcAltreOp
            End Get
        End Property
        
        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return Me.dcIva
            End Get
        End Property
        
        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnnoCorr
            End Get
        End Property
        
        Public ReadOnly Property IvaIntrattenimentoColumn() As DataColumn
            Get
                Return Me.dcIvaIntrattenimento
            End Get
        End Property
        
        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return Me.dcAltraIva
            End Get
        End Property
        
        Public ReadOnly Property F32_StudiBColumn() As DataColumn
            Get
                Return Me.dcF32_StudiB
            End Get
        End Property
        
        Public ReadOnly Property F35_StudiCColumn() As DataColumn
            Get
                Return Me.dcF35_StudiC
            End Get
        End Property
        
        Public ReadOnly Property SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcSplitPayment
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniImm_TotColumn() As DataColumn
            Get
                Return Me.dcIntCanoniImm_Tot
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniMat_TotColumn() As DataColumn
            Get
                Return Me.dcIntCanoniMat_Tot
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniImm_DedColumn() As DataColumn
            Get
                Return Me.dcIntCanoniImm_Ded
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniMat_DedColumn() As DataColumn
            Get
                Return Me.dcIntCanoniMat_Ded
            End Get
        End Property
        
        Public ReadOnly Property TotCompPosNegColumn() As DataColumn
            Get
                Return Me.dcTotCompPosNeg
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ901Column() As DataColumn
            Get
                Return Me.dcCompPosZ901
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ902Column() As DataColumn
            Get
                Return Me.dcCompPosZ902
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ903Column() As DataColumn
            Get
                Return Me.dcCompPosZ903
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ904Column() As DataColumn
            Get
                Return Me.dcCompPosZ904
            End Get
        End Property
        
        Public ReadOnly Property FlagCassaColumn() As DataColumn
            Get
                Return Me.dcFlagCassa
            End Get
        End Property
        
        Public ReadOnly Property IMU_IMI_ILIA_DedColumn() As DataColumn
            Get
                Return Me.dcIMU_IMI_ILIA_Ded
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_280Row
            Get
                Return CType(Me.Rows(index),_740_280Row)
            End Get
        End Property
        
        Public  Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_280DataTable = CType(MyBase.Clone,_740_280DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_280Row() As _740_280Row
            Return CType(Me.NewRow,_740_280Row)
        End Function
        
        Public Sub Remove_740_280Row(ByVal row As _740_280Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_280Row(ByVal row As _740_280Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_280Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_280Row)
        End Function
        
        Public Function FindByKey( _
                    ByVal ChiavePadreDic As String,  _
                    ByVal ChiavePadreCustom As String,  _
                    ByVal ChiaveCustom As String,  _
                    ByVal Sys_NumArc As String)  As _740_280Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}),_740_280Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_280Row
        Inherits DataRowBase
        
        Private dt740_280 As _740_280DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_280 = CType(Me.Table,_740_280DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.FLAGColumn), Me.dt740_280.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.FLAGColumn), value, Me.dt740_280.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.DatVarColumn), Me.dt740_280.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.DatVarColumn), value, Me.dt740_280.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.OraVarColumn), Me.dt740_280.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.OraVarColumn), value, Me.dt740_280.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.FlagEditColumn), Me.dt740_280.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.FlagEditColumn), value, Me.dt740_280.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.ChiavePadreDicColumn), Me.dt740_280.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.ChiavePadreDicColumn), value, Me.dt740_280.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.ChiavePadreCustomColumn), Me.dt740_280.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.ChiavePadreCustomColumn), value, Me.dt740_280.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.ChiaveCustomColumn), Me.dt740_280.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.ChiaveCustomColumn), value, Me.dt740_280.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_280.ForzaDatiColumn), Me.dt740_280.ForzaDatiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.ForzaDatiColumn), value, Me.dt740_280.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Plusv_Rateizz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Plusv_RateizzColumn), Me.dt740_280.Plusv_RateizzColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Plusv_RateizzColumn), value, Me.dt740_280.Plusv_RateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Plusv_Rateizz](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Plusv_RateizzColumn), Me.dt740_280.Plusv_RateizzColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Plusv_NoRateizz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Plusv_NoRateizzColumn), Me.dt740_280.Plusv_NoRateizzColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Plusv_NoRateizzColumn), value, Me.dt740_280.Plusv_NoRateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Plusv_NoRateizz](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Plusv_NoRateizzColumn), Me.dt740_280.Plusv_NoRateizzColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Sopravv_NoRateizz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Sopravv_NoRateizzColumn), Me.dt740_280.Sopravv_NoRateizzColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Sopravv_NoRateizzColumn), value, Me.dt740_280.Sopravv_NoRateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Sopravv_NoRateizz](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Sopravv_NoRateizzColumn), Me.dt740_280.Sopravv_NoRateizzColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5_Es() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5_EsColumn), Me.dt740_280.Comp95c5_EsColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Comp95c5_EsColumn), value, Me.dt740_280.Comp95c5_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Comp95c5_Es](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5_EsColumn), Me.dt740_280.Comp95c5_EsColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5NoSoc_Es() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5NoSoc_EsColumn), Me.dt740_280.Comp95c5NoSoc_EsColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Comp95c5NoSoc_EsColumn), value, Me.dt740_280.Comp95c5NoSoc_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Comp95c5NoSoc_Es](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5NoSoc_EsColumn), Me.dt740_280.Comp95c5NoSoc_EsColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property SpeseMan() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeseManColumn), Me.dt740_280.SpeseManColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.SpeseManColumn), value, Me.dt740_280.SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [SpeseMan](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeseManColumn), Me.dt740_280.SpeseManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property SpeseMan_Es() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeseMan_EsColumn), Me.dt740_280.SpeseMan_EsColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.SpeseMan_EsColumn), value, Me.dt740_280.SpeseMan_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [SpeseMan_Es](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeseMan_EsColumn), Me.dt740_280.SpeseMan_EsColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5Prof_Es() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5Prof_EsColumn), Me.dt740_280.Comp95c5Prof_EsColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Comp95c5Prof_EsColumn), value, Me.dt740_280.Comp95c5Prof_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Comp95c5Prof_Es](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5Prof_EsColumn), Me.dt740_280.Comp95c5Prof_EsColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5NoSocCo_Es() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5NoSocCo_EsColumn), Me.dt740_280.Comp95c5NoSocCo_EsColumn.ColumnName,false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_280.Comp95c5NoSocCo_EsColumn), value, Me.dt740_280.Comp95c5NoSocCo_EsColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

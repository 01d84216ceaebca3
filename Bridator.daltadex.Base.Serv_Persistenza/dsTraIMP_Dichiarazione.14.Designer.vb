Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property C_QuaRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRH
            End Get
        End Property
        
        Public ReadOnly Property C_QuaRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRL
            End Get
        End Property
        
        Public ReadOnly Property C_QuaRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRT
            End Get
        End Property
        
        Public ReadOnly Property C_QuaRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_QuaRJ
            End Get
        End Property
        
        Public ReadOnly Property Filler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property
        
        Public ReadOnly Property Filler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller19
            End Get
        End Property
        
        Public ReadOnly Property Filler20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller20
            End Get
        End Property
        
        Public ReadOnly Property Filler21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller21
            End Get
        End Property
        
        Public ReadOnly Property Filler22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller22
            End Get
        End Property
        
        Public ReadOnly Property Filler23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller23
            End Get
        End Property
        
        Public ReadOnly Property Filler24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller24
            End Get
        End Property
        
        Public ReadOnly Property Filler25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller25
            End Get
        End Property
        
        Public ReadOnly Property Filler26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller26
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PartUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartUnNec
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_BilChiusYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_BilChiusYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_BilChiusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_BilChiusNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_BilChiusUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_BilChiusUnNec
            End Get
        End Property
        
        Public ReadOnly Property Var_DataBilChiusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataBilChius
            End Get
        End Property
        
        Public ReadOnly Property Var_OraBilChiusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraBilChius
            End Get
        End Property
        
        Public ReadOnly Property DatImpCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatImpCorr
            End Get
        End Property
        
        Public ReadOnly Property OraImpCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraImpCorr
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpImpCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSiglaOpImpCorr
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaTR
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRK
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRU
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaCE
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRH
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRL
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRT
            End Get
        End Property
        
        Public ReadOnly Property C_OldQuaRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC_OldQuaRJ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIMP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiANA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiTER
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiFABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiFAB
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiFGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiFG
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiPLU
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSOP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSPE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSPP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSPS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMAN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCON
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiLEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiLEA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCAC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiINPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiINP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiICFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiICF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiQUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiQUI
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiGEN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiUTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiUTP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiPER
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSOC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRIE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRIV
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRL
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIRA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRJ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiTR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRU
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRH
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRT
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiACE
            End Get
        End Property
        
        Public ReadOnly Property DatVarImpCaFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property OraVarImpCaFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiUnNec
            End Get
        End Property
        
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpCasFiscEseguito
            End Get
        End Property
        
        Public ReadOnly Property DichDaRedditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDichDaRedditi
            End Get
        End Property
        
        Public ReadOnly Property ConsideraVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConsideraVersato
            End Get
        End Property
        
        Public ReadOnly Property TipoBilancioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoBilancio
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IMP_088Row
            Get
                Return CType(Me.Rows(index),_IMP_088Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IMP_088DataTable = CType(MyBase.Clone,_IMP_088DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_IMP_088Row() As _IMP_088Row
            Return CType(Me.NewRow,_IMP_088Row)
        End Function
        
        Public Sub Remove_IMP_088Row(ByVal row As _IMP_088Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IMP_088Row(ByVal row As _IMP_088Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IMP_088Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IMP_088Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IMP_088Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_IMP_088Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IMP_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIMP_088 As _IMP_088DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIMP_088 = CType(Me.Table,_IMP_088DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.FLAGColumn),Me.dtIMP_088.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.FLAGColumn),value,Me.dtIMP_088.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.DatVarColumn),Me.dtIMP_088.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.DatVarColumn),value,Me.dtIMP_088.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.OraVarColumn),Me.dtIMP_088.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.OraVarColumn),value,Me.dtIMP_088.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.FlagEditColumn),Me.dtIMP_088.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.FlagEditColumn),value,Me.dtIMP_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChiavePadreColumn),Me.dtIMP_088.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.ChiavePadreColumn),value,Me.dtIMP_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChiaveCustomColumn),Me.dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.ChiaveCustomColumn),value,Me.dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Data() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_DataColumn),Me.dtIMP_088.Var_DataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.Var_DataColumn),value,Me.dtIMP_088.Var_DataColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_OraColumn),Me.dtIMP_088.Var_OraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.Var_OraColumn),value,Me.dtIMP_088.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_SiglaOpColumn),Me.dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.Var_SiglaOpColumn),value,Me.dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.DatCtrlColumn),Me.dtIMP_088.DatCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.DatCtrlColumn),value,Me.dtIMP_088.DatCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.OraCtrlColumn),Me.dtIMP_088.OraCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.OraCtrlColumn),value,Me.dtIMP_088.OraCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.SiglaOpCtrlColumn),Me.dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.SiglaOpCtrlColumn),value,Me.dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property PronSta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.PronStaColumn),Me.dtIMP_088.PronStaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.PronStaColumn),value,Me.dtIMP_088.PronStaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DaCalcolare() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.DaCalcolareColumn),Me.dtIMP_088.DaCalcolareColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.DaCalcolareColumn),value,Me.dtIMP_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_PlusPatr() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_PlusPatrColumn),Me.dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_PlusPatrColumn),value,Me.dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_LeaseBack() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_LeaseBackColumn),Me.dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_LeaseBackColumn),value,Me.dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_SoprAtt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_SoprAttColumn),Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_SoprAttColumn),value,Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_SpeEs() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_SpeEsColumn),Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_SpeEsColumn),value,Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_SpeStu() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_SpeStuColumn),Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_SpeStuColumn),value,Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Manut() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_ManutColumn),Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_ManutColumn),value,Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_ContrLib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_ContrLibColumn),Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_ContrLibColumn),value,Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_CompAmm() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_CompAmmColumn),Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_088.R_CompAmmColumn),value,Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

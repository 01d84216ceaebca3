Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits DataRowBase
        
        Private dtIMP_088 As _IMP_088DataTable
        
        Public Property C_FG As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_FGColumn), Me.dtIMP_088.C_FGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_FGColumn), value, Me.dtIMP_088.C_FGColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_IrapUni As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_IrapUniColumn), Me.dtIMP_088.C_IrapUniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_IrapUniColumn), value, Me.dtIMP_088.C_IrapUniColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_ACE As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_ACEColumn), Me.dtIMP_088.C_ACEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_ACEColumn), value, Me.dtIMP_088.C_ACEColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_AltroRS As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_AltroRSColumn), Me.dtIMP_088.C_AltroRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_AltroRSColumn), value, Me.dtIMP_088.C_AltroRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoStampa As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.TipoStampaColumn), Me.dtIMP_088.TipoStampaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.TipoStampaColumn), value, Me.dtIMP_088.TipoStampaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DisplaySt As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DisplayStColumn), Me.dtIMP_088.DisplayStColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.DisplayStColumn), value, Me.dtIMP_088.DisplayStColumn.ColumnName)
            End Set
        End Property
        
        Public Property Messaggi As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.MessaggiColumn), Me.dtIMP_088.MessaggiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.MessaggiColumn), value, Me.dtIMP_088.MessaggiColumn.ColumnName)
            End Set
        End Property
        
        Public Property EseguiMes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.EseguiMesColumn), Me.dtIMP_088.EseguiMesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.EseguiMesColumn), value, Me.dtIMP_088.EseguiMesColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodTabRacc_Ires As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.CodTabRacc_IresColumn), Me.dtIMP_088.CodTabRacc_IresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.CodTabRacc_IresColumn), value, Me.dtIMP_088.CodTabRacc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodTabRacc_Irap As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.CodTabRacc_IrapColumn), Me.dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.CodTabRacc_IrapColumn), value, Me.dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property BlackOut As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.BlackOutColumn), Me.dtIMP_088.BlackOutColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.BlackOutColumn), value, Me.dtIMP_088.BlackOutColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ExpSc1NYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ExpSc1NYesColumn), Me.dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ExpSc1NYesColumn), value, Me.dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ExpSc1NNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ExpSc1NNoColumn), Me.dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ExpSc1NNoColumn), value, Me.dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ExpSc1NUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ExpSc1NUnNecColumn), Me.dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ExpSc1NUnNecColumn), value, Me.dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataExpSc1N As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataExpSc1NColumn), Me.dtIMP_088.Var_DataExpSc1NColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Var_DataExpSc1NColumn), value, Me.dtIMP_088.Var_DataExpSc1NColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraExpSc1N As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraExpSc1NColumn), Me.dtIMP_088.Var_OraExpSc1NColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Var_OraExpSc1NColumn), value, Me.dtIMP_088.Var_OraExpSc1NColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OpzFroYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_OpzFroYesColumn), Me.dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_OpzFroYesColumn), value, Me.dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OpzFroNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_OpzFroNoColumn), Me.dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_OpzFroNoColumn), value, Me.dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OpzFroUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_OpzFroUnNecColumn), Me.dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_OpzFroUnNecColumn), value, Me.dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SocNoOpYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SocNoOpYesColumn), Me.dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SocNoOpYesColumn), value, Me.dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SocNoOpNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SocNoOpNoColumn), Me.dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SocNoOpNoColumn), value, Me.dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SocNoOpUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SocNoOpUnNecColumn), Me.dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SocNoOpUnNecColumn), value, Me.dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_IntPassYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_IntPassYesColumn), Me.dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_IntPassYesColumn), value, Me.dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_IntPassNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_IntPassNoColumn), Me.dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_IntPassNoColumn), value, Me.dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_IntPassUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_IntPassUnNecColumn), Me.dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_IntPassUnNecColumn), value, Me.dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCorrYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ImpCorrYesColumn), Me.dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ImpCorrYesColumn), value, Me.dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCorrNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ImpCorrNoColumn), Me.dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ImpCorrNoColumn), value, Me.dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCorrUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ImpCorrUnNecColumn), Me.dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_ImpCorrUnNecColumn), value, Me.dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PerditeYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PerditeYesColumn), Me.dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PerditeYesColumn), value, Me.dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PerditeNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PerditeNoColumn), Me.dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PerditeNoColumn), value, Me.dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PerditeUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PerditeUnNecColumn), Me.dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PerditeUnNecColumn), value, Me.dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SimIrapYes As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SimIrapYesColumn), Me.dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SimIrapYesColumn), value, Me.dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SimIrapNo As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SimIrapNoColumn), Me.dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SimIrapNoColumn), value, Me.dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SimIrapUnNec As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_SimIrapUnNecColumn), Me.dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_SimIrapUnNecColumn), value, Me.dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Var_Data_Red() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_Data_RedColumn), Me.dt740_088.Var_Data_RedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_Data_RedColumn), value, Me.dt740_088.Var_Data_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Red() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_Ora_RedColumn), Me.dt740_088.Var_Ora_RedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_Ora_RedColumn), value, Me.dt740_088.Var_Ora_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_Red() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_SiglaOp_RedColumn), Me.dt740_088.Var_SiglaOp_RedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_SiglaOp_RedColumn), value, Me.dt740_088.Var_SiglaOp_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatCtrl() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatCtrlColumn), Me.dt740_088.DatCtrlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.DatCtrlColumn), value, Me.dt740_088.DatCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraCtrlColumn), Me.dt740_088.OraCtrlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.OraCtrlColumn), value, Me.dt740_088.OraCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.SiglaOpCtrlColumn), Me.dt740_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.SiglaOpCtrlColumn), value, Me.dt740_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property Data_Sta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Data_StaColumn), Me.dt740_088.Data_StaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Data_StaColumn), value, Me.dt740_088.Data_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ora_Sta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Ora_StaColumn), Me.dt740_088.Ora_StaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Ora_StaColumn), value, Me.dt740_088.Ora_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.SiglaOp_StaColumn), Me.dt740_088.SiglaOp_StaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.SiglaOp_StaColumn), value, Me.dt740_088.SiglaOp_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarForn() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarFornColumn), Me.dt740_088.DatVarFornColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.DatVarFornColumn), value, Me.dt740_088.DatVarFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarFornColumn), Me.dt740_088.OraVarFornColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.OraVarFornColumn), value, Me.dt740_088.OraVarFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sca() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.SiglaOp_ScaColumn), Me.dt740_088.SiglaOp_ScaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.SiglaOp_ScaColumn), value, Me.dt740_088.SiglaOp_ScaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataContab() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_DataContabColumn), Me.dt740_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_DataContabColumn), value, Me.dt740_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraContab() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_OraContabColumn), Me.dt740_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_OraContabColumn), value, Me.dt740_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataImp() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_DataImpColumn), Me.dt740_088.Var_DataImpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_DataImpColumn), value, Me.dt740_088.Var_DataImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraImp() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_OraImpColumn), Me.dt740_088.Var_OraImpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_OraImpColumn), value, Me.dt740_088.Var_OraImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataSC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_DataSCColumn), Me.dt740_088.Var_DataSCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_DataSCColumn), value, Me.dt740_088.Var_DataSCColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraSC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Var_OraSCColumn), Me.dt740_088.Var_OraSCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.Var_OraSCColumn), value, Me.dt740_088.Var_OraSCColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichVers() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichVersColumn), Me.dt740_088.RichVersColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichVersColumn), value, Me.dt740_088.RichVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichEre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichEreColumn), Me.dt740_088.RichEreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichEreColumn), value, Me.dt740_088.RichEreColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichFam() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichFamColumn), Me.dt740_088.RichFamColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichFamColumn), value, Me.dt740_088.RichFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichQuo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichQuoColumn), Me.dt740_088.RichQuoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichQuoColumn), value, Me.dt740_088.RichQuoColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichAC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichACColumn), Me.dt740_088.RichACColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichACColumn), value, Me.dt740_088.RichACColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichAColumn), Me.dt740_088.RichAColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichAColumn), value, Me.dt740_088.RichAColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichB() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichBColumn), Me.dt740_088.RichBColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichBColumn), value, Me.dt740_088.RichBColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichCColumn), Me.dt740_088.RichCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichCColumn), value, Me.dt740_088.RichCColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichDColumn), Me.dt740_088.RichDColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichDColumn), value, Me.dt740_088.RichDColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichE() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichEColumn), Me.dt740_088.RichEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichEColumn), value, Me.dt740_088.RichEColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichF() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichFColumn), Me.dt740_088.RichFColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichFColumn), value, Me.dt740_088.RichFColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichGColumn), Me.dt740_088.RichGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichGColumn), value, Me.dt740_088.RichGColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichH() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichHColumn), Me.dt740_088.RichHColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichHColumn), value, Me.dt740_088.RichHColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichL() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichLColumn), Me.dt740_088.RichLColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichLColumn), value, Me.dt740_088.RichLColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichM() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichMColumn), Me.dt740_088.RichMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichMColumn), value, Me.dt740_088.RichMColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichNColumn), Me.dt740_088.RichNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichNColumn), value, Me.dt740_088.RichNColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichPColumn), Me.dt740_088.RichPColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichPColumn), value, Me.dt740_088.RichPColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichQ() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichQColumn), Me.dt740_088.RichQColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichQColumn), value, Me.dt740_088.RichQColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichDI() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichDIColumn), Me.dt740_088.RichDIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichDIColumn), value, Me.dt740_088.RichDIColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

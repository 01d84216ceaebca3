Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompLColumn), Me.dt740_088.CompLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompLColumn), value, Me.dt740_088.CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompMColumn), Me.dt740_088.CompMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompMColumn), value, Me.dt740_088.CompMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompNColumn), Me.dt740_088.CompNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompNColumn), value, Me.dt740_088.CompNColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompPColumn), Me.dt740_088.CompPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompPColumn), value, Me.dt740_088.CompPColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompQColumn), Me.dt740_088.CompQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompQColumn), value, Me.dt740_088.CompQColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompRColumn), Me.dt740_088.CompRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompRColumn), value, Me.dt740_088.CompRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompSColumn), Me.dt740_088.CompSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompSColumn), value, Me.dt740_088.CompSColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompTColumn), Me.dt740_088.CompTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompTColumn), value, Me.dt740_088.CompTColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompUColumn), Me.dt740_088.CompUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompUColumn), value, Me.dt740_088.CompUColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompWColumn), Me.dt740_088.CompWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompWColumn), value, Me.dt740_088.CompWColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompXColumn), Me.dt740_088.CompXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompXColumn), value, Me.dt740_088.CompXColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompIvs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompIvsColumn), Me.dt740_088.CompIvsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompIvsColumn), value, Me.dt740_088.CompIvsColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompConPro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompConProColumn), Me.dt740_088.CompConProColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompConProColumn), value, Me.dt740_088.CompConProColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFCColumn), Me.dt740_088.CompFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompFCColumn), value, Me.dt740_088.CompFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompCR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCRColumn), Me.dt740_088.CompCRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompCRColumn), value, Me.dt740_088.CompCRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompDIColumn), Me.dt740_088.CompDIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompDIColumn), value, Me.dt740_088.CompDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCEColumn), Me.dt740_088.CompCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompCEColumn), value, Me.dt740_088.CompCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompTRColumn), Me.dt740_088.CompTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompTRColumn), value, Me.dt740_088.CompTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCompColumn), Me.dt740_088.CompCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompCompColumn), value, Me.dt740_088.CompCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompLM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompLMColumn), Me.dt740_088.CompLMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompLMColumn), value, Me.dt740_088.CompLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompAccontiColumn), Me.dt740_088.CompAccontiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompAccontiColumn), value, Me.dt740_088.CompAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompAutocerti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompAutocertiColumn), Me.dt740_088.CompAutocertiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompAutocertiColumn), value, Me.dt740_088.CompAutocertiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Comp_VOColumn), Me.dt740_088.Comp_VOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.Comp_VOColumn), value, Me.dt740_088.Comp_VOColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompxMille() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompxMilleColumn), Me.dt740_088.CompxMilleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompxMilleColumn), value, Me.dt740_088.CompxMilleColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompLC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompLCColumn), Me.dt740_088.CompLCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompLCColumn), value, Me.dt740_088.CompLCColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompNRColumn), Me.dt740_088.CompNRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompNRColumn), value, Me.dt740_088.CompNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompDelColumn), Me.dt740_088.CompDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompDelColumn), value, Me.dt740_088.CompDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompDirCamColumn), Me.dt740_088.CompDirCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompDirCamColumn), value, Me.dt740_088.CompDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompA_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompA_FColumn), Me.dt740_088.CompA_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompA_FColumn), value, Me.dt740_088.CompA_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompB_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompB_FColumn), Me.dt740_088.CompB_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompB_FColumn), value, Me.dt740_088.CompB_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompC_FColumn), Me.dt740_088.CompC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompC_FColumn), value, Me.dt740_088.CompC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompCR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCR_FColumn), Me.dt740_088.CompCR_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompCR_FColumn), value, Me.dt740_088.CompCR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompD_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompD_FColumn), Me.dt740_088.CompD_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompD_FColumn), value, Me.dt740_088.CompD_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompE_FColumn), Me.dt740_088.CompE_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompE_FColumn), value, Me.dt740_088.CompE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompF_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompF_FColumn), Me.dt740_088.CompF_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompF_FColumn), value, Me.dt740_088.CompF_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFC_FColumn), Me.dt740_088.CompFC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompFC_FColumn), value, Me.dt740_088.CompFC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompCP_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCP_FColumn), Me.dt740_088.CompCP_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompCP_FColumn), value, Me.dt740_088.CompCP_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFam_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFam_FColumn), Me.dt740_088.CompFam_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.CompFam_FColumn), value, Me.dt740_088.CompFam_FColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

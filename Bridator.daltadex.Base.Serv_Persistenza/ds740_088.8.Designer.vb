Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RichR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichRColumn), Me.dt740_088.RichRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichRColumn), value, Me.dt740_088.RichRColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichSColumn), Me.dt740_088.RichSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichSColumn), value, Me.dt740_088.RichSColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichTColumn), Me.dt740_088.RichTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichTColumn), value, Me.dt740_088.RichTColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichUColumn), Me.dt740_088.RichUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichUColumn), value, Me.dt740_088.RichUColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichWColumn), Me.dt740_088.RichWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichWColumn), value, Me.dt740_088.RichWColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichXColumn), Me.dt740_088.RichXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichXColumn), value, Me.dt740_088.RichXColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichIvs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichIvsColumn), Me.dt740_088.RichIvsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichIvsColumn), value, Me.dt740_088.RichIvsColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichConPro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichConProColumn), Me.dt740_088.RichConProColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichConProColumn), value, Me.dt740_088.RichConProColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichFCColumn), Me.dt740_088.RichFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichFCColumn), value, Me.dt740_088.RichFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichCEColumn), Me.dt740_088.RichCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichCEColumn), value, Me.dt740_088.RichCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichTRColumn), Me.dt740_088.RichTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichTRColumn), value, Me.dt740_088.RichTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichCompColumn), Me.dt740_088.RichCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichCompColumn), value, Me.dt740_088.RichCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichLM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichLMColumn), Me.dt740_088.RichLMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichLMColumn), value, Me.dt740_088.RichLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichAccontiColumn), Me.dt740_088.RichAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichAccontiColumn), value, Me.dt740_088.RichAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichVOColumn), Me.dt740_088.RichVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichVOColumn), value, Me.dt740_088.RichVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichxMille() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichxMilleColumn), Me.dt740_088.RichxMilleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichxMilleColumn), value, Me.dt740_088.RichxMilleColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichLC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichLCColumn), Me.dt740_088.RichLCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichLCColumn), value, Me.dt740_088.RichLCColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichNRColumn), Me.dt740_088.RichNRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichNRColumn), value, Me.dt740_088.RichNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichDelColumn), Me.dt740_088.RichDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichDelColumn), value, Me.dt740_088.RichDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichDirCamColumn), Me.dt740_088.RichDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RichDirCamColumn), value, Me.dt740_088.RichDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompVersColumn), Me.dt740_088.CompVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompVersColumn), value, Me.dt740_088.CompVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFamLM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFamLMColumn), Me.dt740_088.CompFamLMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFamLMColumn), value, Me.dt740_088.CompFamLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFamF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFamFColumn), Me.dt740_088.CompFamFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFamFColumn), value, Me.dt740_088.CompFamFColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFamG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFamGColumn), Me.dt740_088.CompFamGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFamGColumn), value, Me.dt740_088.CompFamGColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFamD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFamDColumn), Me.dt740_088.CompFamDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFamDColumn), value, Me.dt740_088.CompFamDColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompV() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompVColumn), Me.dt740_088.CompVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompVColumn), value, Me.dt740_088.CompVColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompEre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompEreColumn), Me.dt740_088.CompEreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompEreColumn), value, Me.dt740_088.CompEreColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompFam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFamColumn), Me.dt740_088.CompFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFamColumn), value, Me.dt740_088.CompFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompQuo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompQuoColumn), Me.dt740_088.CompQuoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompQuoColumn), value, Me.dt740_088.CompQuoColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompACColumn), Me.dt740_088.CompACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompACColumn), value, Me.dt740_088.CompACColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompAColumn), Me.dt740_088.CompAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompAColumn), value, Me.dt740_088.CompAColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompBColumn), Me.dt740_088.CompBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompBColumn), value, Me.dt740_088.CompBColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCColumn), Me.dt740_088.CompCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompCColumn), value, Me.dt740_088.CompCColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompDColumn), Me.dt740_088.CompDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompDColumn), value, Me.dt740_088.CompDColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompEColumn), Me.dt740_088.CompEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompEColumn), value, Me.dt740_088.CompEColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompFColumn), Me.dt740_088.CompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompFColumn), value, Me.dt740_088.CompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompGColumn), Me.dt740_088.CompGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompGColumn), value, Me.dt740_088.CompGColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompHColumn), Me.dt740_088.CompHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompHColumn), value, Me.dt740_088.CompHColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

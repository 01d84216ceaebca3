Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_Tra760Yes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Tra760YesColumn), dt740_088.ChkLst_Tra760YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Tra760YesColumn), value, dt740_088.ChkLst_Tra760YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra760No() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Tra760NoColumn), dt740_088.ChkLst_Tra760NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Tra760NoColumn), value, dt740_088.ChkLst_Tra760NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra760UnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Tra760UnNecColumn), dt740_088.ChkLst_Tra760UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Tra760UnNecColumn), value, dt740_088.ChkLst_Tra760UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraImpYesColumn), dt740_088.ChkLst_TraImpYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraImpYesColumn), value, dt740_088.ChkLst_TraImpYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraImpNoColumn), dt740_088.ChkLst_TraImpNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraImpNoColumn), value, dt740_088.ChkLst_TraImpNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraImpUnNecColumn), dt740_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraImpUnNecColumn), value, dt740_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraContYesColumn), dt740_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraContYesColumn), value, dt740_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraContNoColumn), dt740_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraContNoColumn), value, dt740_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraContUnNecColumn), dt740_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraContUnNecColumn), value, dt740_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PagheYesColumn), dt740_088.ChkLst_PagheYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PagheYesColumn), value, dt740_088.ChkLst_PagheYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PagheNoColumn), dt740_088.ChkLst_PagheNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PagheNoColumn), value, dt740_088.ChkLst_PagheNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PagheUnNecColumn), dt740_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PagheUnNecColumn), value, dt740_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PercDetrYesColumn), dt740_088.ChkLst_PercDetrYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PercDetrYesColumn), value, dt740_088.ChkLst_PercDetrYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PercDetrNoColumn), dt740_088.ChkLst_PercDetrNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PercDetrNoColumn), value, dt740_088.ChkLst_PercDetrNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_PercDetrUnNecColumn), dt740_088.ChkLst_PercDetrUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_PercDetrUnNecColumn), value, dt740_088.ChkLst_PercDetrUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_MinimiYesColumn), dt740_088.ChkLst_MinimiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_MinimiYesColumn), value, dt740_088.ChkLst_MinimiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_MinimiNoColumn), dt740_088.ChkLst_MinimiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_MinimiNoColumn), value, dt740_088.ChkLst_MinimiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_MinimiUnNecColumn), dt740_088.ChkLst_MinimiUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_MinimiUnNecColumn), value, dt740_088.ChkLst_MinimiUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_ISAYesColumn), dt740_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_ISAYesColumn), value, dt740_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISANo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_ISANoColumn), dt740_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_ISANoColumn), value, dt740_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_ISAUnNecColumn), dt740_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_ISAUnNecColumn), value, dt740_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85Yes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Scelta85YesColumn), dt740_088.ChkLst_Scelta85YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Scelta85YesColumn), value, dt740_088.ChkLst_Scelta85YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85No() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Scelta85NoColumn), dt740_088.ChkLst_Scelta85NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Scelta85NoColumn), value, dt740_088.ChkLst_Scelta85NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85UnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_Scelta85UnNecColumn), dt740_088.ChkLst_Scelta85UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_Scelta85UnNecColumn), value, dt740_088.ChkLst_Scelta85UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_AnomYesColumn), dt740_088.ChkLst_AnomYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_AnomYesColumn), value, dt740_088.ChkLst_AnomYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_AnomNoColumn), dt740_088.ChkLst_AnomNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_AnomNoColumn), value, dt740_088.ChkLst_AnomNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_AnomUnNecColumn), dt740_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_AnomUnNecColumn), value, dt740_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_CompYesColumn), dt740_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_CompYesColumn), value, dt740_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_CompNoColumn), dt740_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_CompNoColumn), value, dt740_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_CompUnNecColumn), dt740_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_CompUnNecColumn), value, dt740_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24Yes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraInF24YesColumn), dt740_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraInF24YesColumn), value, dt740_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24No() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraInF24NoColumn), dt740_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraInF24NoColumn), value, dt740_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24UnNec() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_TraInF24UnNecColumn), dt740_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_TraInF24UnNecColumn), value, dt740_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_QuaVerYes() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ChkLst_QuaVerYesColumn), dt740_088.ChkLst_QuaVerYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_088.ChkLst_QuaVerYesColumn), value, dt740_088.ChkLst_QuaVerYesColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

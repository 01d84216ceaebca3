Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_GetImmoUnNecColumn), Me.dt740_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_GetImmoUnNecColumn), value, Me.dt740_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra760Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Tra760YesColumn), Me.dt740_088.ChkLst_Tra760YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Tra760YesColumn), value, Me.dt740_088.ChkLst_Tra760YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra760No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Tra760NoColumn), Me.dt740_088.ChkLst_Tra760NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Tra760NoColumn), value, Me.dt740_088.ChkLst_Tra760NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra760UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Tra760UnNecColumn), Me.dt740_088.ChkLst_Tra760UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Tra760UnNecColumn), value, Me.dt740_088.ChkLst_Tra760UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraImpYesColumn), Me.dt740_088.ChkLst_TraImpYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraImpYesColumn), value, Me.dt740_088.ChkLst_TraImpYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraImpNoColumn), Me.dt740_088.ChkLst_TraImpNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraImpNoColumn), value, Me.dt740_088.ChkLst_TraImpNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraImpUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraImpUnNecColumn), Me.dt740_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraImpUnNecColumn), value, Me.dt740_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraContYesColumn), Me.dt740_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraContYesColumn), value, Me.dt740_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraContNoColumn), Me.dt740_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraContNoColumn), value, Me.dt740_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraContUnNecColumn), Me.dt740_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraContUnNecColumn), value, Me.dt740_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PagheYesColumn), Me.dt740_088.ChkLst_PagheYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PagheYesColumn), value, Me.dt740_088.ChkLst_PagheYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PagheNoColumn), Me.dt740_088.ChkLst_PagheNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PagheNoColumn), value, Me.dt740_088.ChkLst_PagheNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PagheUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PagheUnNecColumn), Me.dt740_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PagheUnNecColumn), value, Me.dt740_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PercDetrYesColumn), Me.dt740_088.ChkLst_PercDetrYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PercDetrYesColumn), value, Me.dt740_088.ChkLst_PercDetrYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PercDetrNoColumn), Me.dt740_088.ChkLst_PercDetrNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PercDetrNoColumn), value, Me.dt740_088.ChkLst_PercDetrNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PercDetrUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PercDetrUnNecColumn), Me.dt740_088.ChkLst_PercDetrUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PercDetrUnNecColumn), value, Me.dt740_088.ChkLst_PercDetrUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_MinimiYesColumn), Me.dt740_088.ChkLst_MinimiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_MinimiYesColumn), value, Me.dt740_088.ChkLst_MinimiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_MinimiNoColumn), Me.dt740_088.ChkLst_MinimiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_MinimiNoColumn), value, Me.dt740_088.ChkLst_MinimiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_MinimiUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_MinimiUnNecColumn), Me.dt740_088.ChkLst_MinimiUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_MinimiUnNecColumn), value, Me.dt740_088.ChkLst_MinimiUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ISAYesColumn), Me.dt740_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ISAYesColumn), value, Me.dt740_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISANo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ISANoColumn), Me.dt740_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ISANoColumn), value, Me.dt740_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ISAUnNecColumn), Me.dt740_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ISAUnNecColumn), value, Me.dt740_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Scelta85YesColumn), Me.dt740_088.ChkLst_Scelta85YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Scelta85YesColumn), value, Me.dt740_088.ChkLst_Scelta85YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Scelta85NoColumn), Me.dt740_088.ChkLst_Scelta85NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Scelta85NoColumn), value, Me.dt740_088.ChkLst_Scelta85NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Scelta85UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_Scelta85UnNecColumn), Me.dt740_088.ChkLst_Scelta85UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_Scelta85UnNecColumn), value, Me.dt740_088.ChkLst_Scelta85UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnomYesColumn), Me.dt740_088.ChkLst_AnomYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_AnomYesColumn), value, Me.dt740_088.ChkLst_AnomYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnomNoColumn), Me.dt740_088.ChkLst_AnomNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_AnomNoColumn), value, Me.dt740_088.ChkLst_AnomNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnomUnNecColumn), Me.dt740_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_AnomUnNecColumn), value, Me.dt740_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CompYesColumn), Me.dt740_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_CompYesColumn), value, Me.dt740_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CompNoColumn), Me.dt740_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_CompNoColumn), value, Me.dt740_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CompUnNecColumn), Me.dt740_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_CompUnNecColumn), value, Me.dt740_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraInF24YesColumn), Me.dt740_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraInF24YesColumn), value, Me.dt740_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraInF24NoColumn), Me.dt740_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraInF24NoColumn), value, Me.dt740_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraInF24UnNecColumn), Me.dt740_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_TraInF24UnNecColumn), value, Me.dt740_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

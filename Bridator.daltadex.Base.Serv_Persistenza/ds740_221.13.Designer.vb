Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property T_CertScarLocBre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.T_CertScarLocBreColumn), Me.dt740_221.T_CertScarLocBreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.T_CertScarLocBreColumn), value, Me.dt740_221.T_CertScarLocBreColumn.ColumnName)
            End Set
        End Property
        
        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.EMailColumn), Me.dt740_221.EMailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.EMailColumn), value, Me.dt740_221.EMailColumn.ColumnName)
            End Set
        End Property
        
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.NonInviareMailColumn), Me.dt740_221.NonInviareMailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.NonInviareMailColumn), value, Me.dt740_221.NonInviareMailColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.MailInviataCUColumn), Me.dt740_221.MailInviataCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.MailInviataCUColumn), value, Me.dt740_221.MailInviataCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataCUSint() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.MailInviataCUSintColumn), Me.dt740_221.MailInviataCUSintColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.MailInviataCUSintColumn), value, Me.dt740_221.MailInviataCUSintColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModCULavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavDipColumn), Me.dt740_221.NumModCULavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULavDipColumn), value, Me.dt740_221.NumModCULavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavDipColumn), Me.dt740_221.NumModCULavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCULavAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavAutColumn), Me.dt740_221.NumModCULavAutColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULavAutColumn), value, Me.dt740_221.NumModCULavAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULavAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavAutColumn), Me.dt740_221.NumModCULavAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCULocBre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULocBreColumn), Me.dt740_221.NumModCULocBreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULocBreColumn), value, Me.dt740_221.NumModCULocBreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULocBre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULocBreColumn), Me.dt740_221.NumModCULocBreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCULavDipSint() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavDipSintColumn), Me.dt740_221.NumModCULavDipSintColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULavDipSintColumn), value, Me.dt740_221.NumModCULavDipSintColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULavDipSint(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavDipSintColumn), Me.dt740_221.NumModCULavDipSintColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCULavAutSint() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavAutSintColumn), Me.dt740_221.NumModCULavAutSintColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULavAutSintColumn), value, Me.dt740_221.NumModCULavAutSintColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULavAutSint(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULavAutSintColumn), Me.dt740_221.NumModCULavAutSintColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCULocBreSint() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULocBreSintColumn), Me.dt740_221.NumModCULocBreSintColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_221.NumModCULocBreSintColumn), value, Me.dt740_221.NumModCULocBreSintColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumModCULocBreSint(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_221.NumModCULocBreSintColumn), Me.dt740_221.NumModCULocBreSintColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Stampata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.StampataColumn), Me.dt740_221.StampataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.StampataColumn), value, Me.dt740_221.StampataColumn.ColumnName)
            End Set
        End Property
        
        Public Property StampataSint() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.StampataSintColumn), Me.dt740_221.StampataSintColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.StampataSintColumn), value, Me.dt740_221.StampataSintColumn.ColumnName)
            End Set
        End Property
        
        Public Property StampataOrdSint() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.StampataOrdSintColumn), Me.dt740_221.StampataOrdSintColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.StampataOrdSintColumn), value, Me.dt740_221.StampataOrdSintColumn.ColumnName)
            End Set
        End Property
        
        Public Property StaScheda() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.StaSchedaColumn), Me.dt740_221.StaSchedaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.StaSchedaColumn), value, Me.dt740_221.StaSchedaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataVarCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.DataVarCUColumn), Me.dt740_221.DataVarCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.DataVarCUColumn), value, Me.dt740_221.DataVarCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.OraVarCUColumn), Me.dt740_221.OraVarCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.OraVarCUColumn), value, Me.dt740_221.OraVarCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpVarCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.SiglaOpVarCUColumn), Me.dt740_221.SiglaOpVarCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.SiglaOpVarCUColumn), value, Me.dt740_221.SiglaOpVarCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataStaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.DataStaCUColumn), Me.dt740_221.DataStaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.DataStaCUColumn), value, Me.dt740_221.DataStaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraStaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.OraStaCUColumn), Me.dt740_221.OraStaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.OraStaCUColumn), value, Me.dt740_221.OraStaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpStaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.SiglaOpStaCUColumn), Me.dt740_221.SiglaOpStaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.SiglaOpStaCUColumn), value, Me.dt740_221.SiglaOpStaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMod049() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod049Column), Me.dt740_221.NumMod049Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod049Column), value, Me.dt740_221.NumMod049Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod051() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod051Column), Me.dt740_221.NumMod051Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod051Column), value, Me.dt740_221.NumMod051Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod052() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod052Column), Me.dt740_221.NumMod052Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod052Column), value, Me.dt740_221.NumMod052Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod053() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod053Column), Me.dt740_221.NumMod053Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod053Column), value, Me.dt740_221.NumMod053Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod054() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod054Column), Me.dt740_221.NumMod054Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod054Column), value, Me.dt740_221.NumMod054Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod054Sintetico() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod054SinteticoColumn), Me.dt740_221.NumMod054SinteticoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod054SinteticoColumn), value, Me.dt740_221.NumMod054SinteticoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMod055() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod055Column), Me.dt740_221.NumMod055Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod055Column), value, Me.dt740_221.NumMod055Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod057() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod057Column), Me.dt740_221.NumMod057Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod057Column), value, Me.dt740_221.NumMod057Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod058() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod058Column), Me.dt740_221.NumMod058Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod058Column), value, Me.dt740_221.NumMod058Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod036() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod036Column), Me.dt740_221.NumMod036Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod036Column), value, Me.dt740_221.NumMod036Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMod036Sintetico() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod036SinteticoColumn), Me.dt740_221.NumMod036SinteticoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod036SinteticoColumn), value, Me.dt740_221.NumMod036SinteticoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMod056() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod056Column), Me.dt740_221.NumMod056Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.NumMod056Column), value, Me.dt740_221.NumMod056Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

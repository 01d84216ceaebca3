Partial Public Class ds740_073
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property N2_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N2_CredACEInnColumn), Me.dt740_073.N2_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_CredACEInn As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_CredACEInnColumn), Me.dt740_073.N3_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_CredACEInnColumn), value, Me.dt740_073.N3_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_CredACEInnColumn), Me.dt740_073.N3_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_CredACEInn As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N4_CredACEInnColumn), Me.dt740_073.N4_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N4_CredACEInnColumn), value, Me.dt740_073.N4_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N4_CredACEInnColumn), Me.dt740_073.N4_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_CredACEInn As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_CredACEInnColumn), Me.dt740_073.N5_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_CredACEInnColumn), value, Me.dt740_073.N5_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_CredACEInnColumn), Me.dt740_073.N5_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_CredACEInn As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N6_CredACEInnColumn), Me.dt740_073.N6_CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N6_CredACEInnColumn), value, Me.dt740_073.N6_CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N6_CredACEInnColumn), Me.dt740_073.N6_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RecAgeZESColumn), Me.dt740_073.RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.RecAgeZESColumn), value, Me.dt740_073.RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.RecAgeZESColumn), Me.dt740_073.RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotRecAgeZESColumn), Me.dt740_073.TotRecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.TotRecAgeZESColumn), value, Me.dt740_073.TotRecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.TotRecAgeZESColumn), Me.dt740_073.TotRecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N1_RecAgeZESColumn), Me.dt740_073.N1_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N1_RecAgeZESColumn), value, Me.dt740_073.N1_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N1_RecAgeZESColumn), Me.dt740_073.N1_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N2_RecAgeZESColumn), Me.dt740_073.N2_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N2_RecAgeZESColumn), value, Me.dt740_073.N2_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N2_RecAgeZESColumn), Me.dt740_073.N2_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_RecAgeZESColumn), Me.dt740_073.N3_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_RecAgeZESColumn), value, Me.dt740_073.N3_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_RecAgeZESColumn), Me.dt740_073.N3_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N4_RecAgeZESColumn), Me.dt740_073.N4_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N4_RecAgeZESColumn), value, Me.dt740_073.N4_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N4_RecAgeZESColumn), Me.dt740_073.N4_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_RecAgeZESColumn), Me.dt740_073.N5_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_RecAgeZESColumn), value, Me.dt740_073.N5_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_RecAgeZESColumn), Me.dt740_073.N5_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_RecAgeZES As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N6_RecAgeZESColumn), Me.dt740_073.N6_RecAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N6_RecAgeZESColumn), value, Me.dt740_073.N6_RecAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N6_RecAgeZESColumn), Me.dt740_073.N6_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.Sys_NumArcColumn), Me.dt740_073.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.Sys_NumArcColumn), value, Me.dt740_073.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_073.Sys_IdentityColumn), Me.dt740_073.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_073.Sys_IdentityColumn), value, Me.dt740_073.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_073.Sys_NumDicColumn), Me.dt740_073.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_073.Sys_NumDicColumn), value, Me.dt740_073.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

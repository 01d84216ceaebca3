Partial Public Class ds740_045
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_045Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property N2_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N2_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N2_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N2_CredACEInnColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N3_CredACEInn() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N3_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N3_CredACEInnColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N3_CredACEInnColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N3_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N3_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N3_CredACEInnColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N4_CredACEInn() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N4_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N4_CredACEInnColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N4_CredACEInnColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N4_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N4_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N4_CredACEInnColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N5_CredACEInn() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N5_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N5_CredACEInnColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N5_CredACEInnColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N5_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N5_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N5_CredACEInnColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N6_CredACEInn() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N6_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N6_CredACEInnColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N6_CredACEInnColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N6_CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_CredACEInnColumn
                Dim objValue As Object = Me.Item(dc)
                N6_CredACEInn = MyBase.GetFieldlong(objValue, Me.dt740_045.N6_CredACEInnColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property TotRecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.TotRecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                TotRecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.TotRecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.TotRecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.TotRecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property TotRecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.TotRecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                TotRecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.TotRecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N1_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N1_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N1_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N1_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N1_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N1_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N1_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N1_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N1_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N1_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N2_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N2_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N2_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N2_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N2_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N2_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N2_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N2_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N2_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N2_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N3_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N3_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N3_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N3_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N3_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N3_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N3_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N3_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N4_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N4_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N4_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N4_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N4_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N4_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N4_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N4_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N5_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N5_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N5_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N5_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N5_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N5_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N5_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N5_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property N6_RecAgeZES() As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N6_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N6_RecAgeZESColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.N6_RecAgeZESColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public ReadOnly Property N6_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.N6_RecAgeZESColumn
                Dim objValue As Object = Me.Item(dc)
                N6_RecAgeZES = MyBase.GetFieldlong(objValue, Me.dt740_045.N6_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_NumArcColumn
                Dim objValue As Object = Me.Item(dc)
                Sys_NumArc = MyBase.GetFieldString(objValue, Me.dt740_045.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_NumArcColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.Sys_NumArcColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_IdentityColumn
                Dim objValue As Object = Me.Item(dc)
                Sys_Identity = MyBase.GetFieldInt(objValue, Me.dt740_045.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Integer)
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_IdentityColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.Sys_IdentityColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_NumDicColumn
                Dim objValue As Object = Me.Item(dc)
                Sys_NumDic = MyBase.GetFieldInt(objValue, Me.dt740_045.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), objValue) Then Me.Item(dc) = objValue
            End Get
            Set(ByVal Value As Integer)
                Dim dc As System.Data.DataColumn = Me.dt740_045.Sys_NumDicColumn
                Dim objValue As Object = Me.Item(dc)
                MyBase.SetField(objValue, Value, Me.dt740_045.Sys_NumDicColumn.ColumnName)
                Me.Item(dc) = objValue
            End Set
        End Property
        
    End Class
    
End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtF24_014 As _F24_014DataTable
    
        Public Property PerIni4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerIni4Column), Me.dtF24_014.PerIni4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerIni4Column), value, Me.dtF24_014.PerIni4Column.ColumnName)
            End Set
        End Property
    
        Public Property PerFin4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerFin4Column), Me.dtF24_014.PerFin4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerFin4Column), value, Me.dtF24_014.PerFin4Column.ColumnName)
            End Set
        End Property
    
        Public Property Deb4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.Deb4Column), Me.dtF24_014.Deb4Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.Deb4Column), value, Me.dtF24_014.Deb4Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property Deb4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.Deb4Column), Me.dtF24_014.Deb4Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property Cre4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.Cre4Column), Me.dtF24_014.Cre4Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.Cre4Column), value, Me.dtF24_014.Cre4Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property Cre4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.Cre4Column), Me.dtF24_014.Cre4Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property TotaleC() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleCColumn), Me.dtF24_014.TotaleCColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.TotaleCColumn), value, Me.dtF24_014.TotaleCColumn.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property TotaleC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleCColumn), Me.dtF24_014.TotaleCColumn.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property TotaleD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleDColumn), Me.dtF24_014.TotaleDColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.TotaleDColumn), value, Me.dtF24_014.TotaleDColumn.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property TotaleD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleDColumn), Me.dtF24_014.TotaleDColumn.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property SegnoCD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.SegnoCDColumn), Me.dtF24_014.SegnoCDColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.SegnoCDColumn), value, Me.dtF24_014.SegnoCDColumn.ColumnName)
            End Set
        End Property
    
        Public Property SaldoCD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoCDColumn), Me.dtF24_014.SaldoCDColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.SaldoCDColumn), value, Me.dtF24_014.SaldoCDColumn.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property SaldoCD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoCDColumn), Me.dtF24_014.SaldoCDColumn.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property RegSZ1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RegSZ1Column), Me.dtF24_014.RegSZ1Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RegSZ1Column), value, Me.dtF24_014.RegSZ1Column.ColumnName)
            End Set
        End Property
    
        Public Property TribSZ1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribSZ1Column), Me.dtF24_014.TribSZ1Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribSZ1Column), value, Me.dtF24_014.TribSZ1Column.ColumnName)
            End Set
        End Property
    
        Public Property RatSZ1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RatSZ1Column), Me.dtF24_014.RatSZ1Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RatSZ1Column), value, Me.dtF24_014.RatSZ1Column.ColumnName)
            End Set
        End Property
    
        Public Property PerSZ1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerSZ1Column), Me.dtF24_014.PerSZ1Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerSZ1Column), value, Me.dtF24_014.PerSZ1Column.ColumnName)
            End Set
        End Property
    
        Public Property DebSZ1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ1Column), Me.dtF24_014.DebSZ1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.DebSZ1Column), value, Me.dtF24_014.DebSZ1Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property DebSZ1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ1Column), Me.dtF24_014.DebSZ1Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property CreSZ1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ1Column), Me.dtF24_014.CreSZ1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.CreSZ1Column), value, Me.dtF24_014.CreSZ1Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property CreSZ1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ1Column), Me.dtF24_014.CreSZ1Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property RegSZ2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RegSZ2Column), Me.dtF24_014.RegSZ2Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RegSZ2Column), value, Me.dtF24_014.RegSZ2Column.ColumnName)
            End Set
        End Property
    
        Public Property TribSZ2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribSZ2Column), Me.dtF24_014.TribSZ2Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribSZ2Column), value, Me.dtF24_014.TribSZ2Column.ColumnName)
            End Set
        End Property
    
        Public Property RatSZ2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RatSZ2Column), Me.dtF24_014.RatSZ2Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RatSZ2Column), value, Me.dtF24_014.RatSZ2Column.ColumnName)
            End Set
        End Property
    
        Public Property PerSZ2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerSZ2Column), Me.dtF24_014.PerSZ2Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerSZ2Column), value, Me.dtF24_014.PerSZ2Column.ColumnName)
            End Set
        End Property
    
        Public Property DebSZ2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ2Column), Me.dtF24_014.DebSZ2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.DebSZ2Column), value, Me.dtF24_014.DebSZ2Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property DebSZ2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ2Column), Me.dtF24_014.DebSZ2Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property CreSZ2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ2Column), Me.dtF24_014.CreSZ2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.CreSZ2Column), value, Me.dtF24_014.CreSZ2Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property CreSZ2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ2Column), Me.dtF24_014.CreSZ2Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property RegSZ3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RegSZ3Column), Me.dtF24_014.RegSZ3Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RegSZ3Column), value, Me.dtF24_014.RegSZ3Column.ColumnName)
            End Set
        End Property
    
        Public Property TribSZ3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribSZ3Column), Me.dtF24_014.TribSZ3Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribSZ3Column), value, Me.dtF24_014.TribSZ3Column.ColumnName)
            End Set
        End Property
    
        Public Property RatSZ3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RatSZ3Column), Me.dtF24_014.RatSZ3Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RatSZ3Column), value, Me.dtF24_014.RatSZ3Column.ColumnName)
            End Set
        End Property
    
        Public Property PerSZ3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerSZ3Column), Me.dtF24_014.PerSZ3Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerSZ3Column), value, Me.dtF24_014.PerSZ3Column.ColumnName)
            End Set
        End Property
    
        Public Property DebSZ3() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ3Column), Me.dtF24_014.DebSZ3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.DebSZ3Column), value, Me.dtF24_014.DebSZ3Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property DebSZ3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebSZ3Column), Me.dtF24_014.DebSZ3Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property CreSZ3() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ3Column), Me.dtF24_014.CreSZ3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.CreSZ3Column), value, Me.dtF24_014.CreSZ3Column.ColumnName)
            End Set
        End Property
    
        Public ReadOnly Property CreSZ3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreSZ3Column), Me.dtF24_014.CreSZ3Column.ColumnName, bolNegative)
            End Get
        End Property
    
        Public Property RegSZ4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RegSZ4Column), Me.dtF24_014.RegSZ4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RegSZ4Column), value, Me.dtF24_014.RegSZ4Column.ColumnName)
            End Set
        End Property
    
        Public Property TribSZ4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribSZ4Column), Me.dtF24_014.TribSZ4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribSZ4Column), value, Me.dtF24_014.TribSZ4Column.ColumnName)
            End Set
        End Property
    
        Public Property RatSZ4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.RatSZ4Column), Me.dtF24_014.RatSZ4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.RatSZ4Column), value, Me.dtF24_014.RatSZ4Column.ColumnName)
            End Set
        End Property
    
        Public Property PerSZ4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.PerSZ4Column), Me.dtF24_014.PerSZ4Column.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtF24_014.PerSZ4Column), value, Me.dtF24_014.PerSZ4Column.ColumnName)
            End Set
        End Property
    
    End Class

End Class

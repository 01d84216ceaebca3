Option Strict On
Option Explicit On

Partial Public Class ds740_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_110Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Overloads ReadOnly Property NumCapiN17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN17Column), Me.dt740_110.NumCapiN17Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi40() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi40Column), Me.dt740_110.NumCapi40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi40Column), value, Me.dt740_110.NumCapi40Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi40Column), Me.dt740_110.NumCapi40Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN40() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN40Column), Me.dt740_110.NumCapiN40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN40Column), value, Me.dt740_110.NumCapiN40Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN40Column), Me.dt740_110.NumCapiN40Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi18() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi18Column), Me.dt740_110.NumCapi18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi18Column), value, Me.dt740_110.NumCapi18Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi18Column), Me.dt740_110.NumCapi18Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN18() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN18Column), Me.dt740_110.NumCapiN18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN18Column), value, Me.dt740_110.NumCapiN18Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN18Column), Me.dt740_110.NumCapiN18Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi41() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi41Column), Me.dt740_110.NumCapi41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi41Column), value, Me.dt740_110.NumCapi41Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi41Column), Me.dt740_110.NumCapi41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN41() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN41Column), Me.dt740_110.NumCapiN41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN41Column), value, Me.dt740_110.NumCapiN41Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN41Column), Me.dt740_110.NumCapiN41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi19() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi19Column), Me.dt740_110.NumCapi19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi19Column), value, Me.dt740_110.NumCapi19Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi19Column), Me.dt740_110.NumCapi19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN19() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN19Column), Me.dt740_110.NumCapiN19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN19Column), value, Me.dt740_110.NumCapiN19Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN19Column), Me.dt740_110.NumCapiN19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi42() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi42Column), Me.dt740_110.NumCapi42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi42Column), value, Me.dt740_110.NumCapi42Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi42Column), Me.dt740_110.NumCapi42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN42() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN42Column), Me.dt740_110.NumCapiN42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN42Column), value, Me.dt740_110.NumCapiN42Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN42Column), Me.dt740_110.NumCapiN42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi20() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi20Column), Me.dt740_110.NumCapi20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi20Column), value, Me.dt740_110.NumCapi20Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi20Column), Me.dt740_110.NumCapi20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN20() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN20Column), Me.dt740_110.NumCapiN20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN20Column), value, Me.dt740_110.NumCapiN20Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN20Column), Me.dt740_110.NumCapiN20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi43() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi43Column), Me.dt740_110.NumCapi43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi43Column), value, Me.dt740_110.NumCapi43Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi43Column), Me.dt740_110.NumCapi43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN43() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN43Column), Me.dt740_110.NumCapiN43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN43Column), value, Me.dt740_110.NumCapiN43Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN43Column), Me.dt740_110.NumCapiN43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi21() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi21Column), Me.dt740_110.NumCapi21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi21Column), value, Me.dt740_110.NumCapi21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi21Column), Me.dt740_110.NumCapi21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN21() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN21Column), Me.dt740_110.NumCapiN21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN21Column), value, Me.dt740_110.NumCapiN21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN21Column), Me.dt740_110.NumCapiN21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi44() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi44Column), Me.dt740_110.NumCapi44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi44Column), value, Me.dt740_110.NumCapi44Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi44Column), Me.dt740_110.NumCapi44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN44() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN44Column), Me.dt740_110.NumCapiN44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN44Column), value, Me.dt740_110.NumCapiN44Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN44Column), Me.dt740_110.NumCapiN44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi22() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi22Column), Me.dt740_110.NumCapi22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi22Column), value, Me.dt740_110.NumCapi22Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi22Column), Me.dt740_110.NumCapi22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN22() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN22Column), Me.dt740_110.NumCapiN22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN22Column), value, Me.dt740_110.NumCapiN22Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN22Column), Me.dt740_110.NumCapiN22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi45() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi45Column), Me.dt740_110.NumCapi45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi45Column), value, Me.dt740_110.NumCapi45Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapi45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi45Column), Me.dt740_110.NumCapi45Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapiN45() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN45Column), Me.dt740_110.NumCapiN45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapiN45Column), value, Me.dt740_110.NumCapiN45Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NumCapiN45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapiN45Column), Me.dt740_110.NumCapiN45Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property NumCapi23() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_110.NumCapi23Column), Me.dt740_110.NumCapi23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_110.NumCapi23Column), value, Me.dt740_110.NumCapi23Column.ColumnName)
            End Set
        End Property


    End Class

End Class

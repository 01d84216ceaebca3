Option Strict Off
Option Explicit On

Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property FlagRataI3H() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataI3HColumn), Me.dt740_097.FlagRataI3HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataI3HColumn), Value, Me.dt740_097.FlagRataI3HColumn.ColumnName)
            End Set
        End Property

        Public Property FlagRataII3H() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataII3HColumn), Me.dt740_097.FlagRataII3HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataII3HColumn), Value, Me.dt740_097.FlagRataII3HColumn.ColumnName)
            End Set
        End Property

        Public Property FlagRataIII3H() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataIII3HColumn), Me.dt740_097.FlagRataIII3HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataIII3HColumn), Value, Me.dt740_097.FlagRataIII3HColumn.ColumnName)
            End Set
        End Property

        Public Property TotCreCorr3H() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.TotCreCorr3HColumn), Me.dt740_097.TotCreCorr3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.TotCreCorr3HColumn), Value, Me.dt740_097.TotCreCorr3HColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreCorr3H(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.TotCreCorr3HColumn), Me.dt740_097.TotCreCorr3HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiCuiCredG6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.DiCuiCredG6Column), Me.dt740_097.DiCuiCredG6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.DiCuiCredG6Column), Value, Me.dt740_097.DiCuiCredG6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCuiCredG6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.DiCuiCredG6Column), Me.dt740_097.DiCuiCredG6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AnnoVendG6() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoVendG6Column), Me.dt740_097.AnnoVendG6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoVendG6Column), Value, Me.dt740_097.AnnoVendG6Column.ColumnName)
            End Set
        End Property

        Public Property AnnoI9() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoI9Column), Me.dt740_097.AnnoI9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoI9Column), Value, Me.dt740_097.AnnoI9Column.ColumnName)
            End Set
        End Property

        Public Property AnnoI2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoI2Column), Me.dt740_097.AnnoI2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoI2Column), Value, Me.dt740_097.AnnoI2Column.ColumnName)
            End Set
        End Property

        Public Property DatPresDichI2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.DatPresDichI2Column), Me.dt740_097.DatPresDichI2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.DatPresDichI2Column), Value, Me.dt740_097.DatPresDichI2Column.ColumnName)
            End Set
        End Property

        Public Property AnnoM5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoM5Column), Me.dt740_097.AnnoM5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoM5Column), Value, Me.dt740_097.AnnoM5Column.ColumnName)
            End Set
        End Property

        Public Property RataIM5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIM5Column), Me.dt740_097.RataIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataIM5Column), Value, Me.dt740_097.RataIM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIM5Column), Me.dt740_097.RataIM5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIM5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIIM5Column), Me.dt740_097.RataIIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataIIM5Column), Value, Me.dt740_097.RataIIM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIIM5Column), Me.dt740_097.RataIIM5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIIM5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIIIM5Column), Me.dt740_097.RataIIIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataIIIM5Column), Value, Me.dt740_097.RataIIIM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIIIM5Column), Me.dt740_097.RataIIIM5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredSpettL3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CredSpettL3Column), Me.dt740_097.CredSpettL3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.CredSpettL3Column), Value, Me.dt740_097.CredSpettL3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredSpettL3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CredSpettL3Column), Me.dt740_097.CredSpettL3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AnnoPrecL3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoPrecL3Column), Me.dt740_097.AnnoPrecL3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoPrecL3Column), Value, Me.dt740_097.AnnoPrecL3Column.ColumnName)
            End Set
        End Property

        Public Property NumRate3L() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.NumRate3LColumn), Me.dt740_097.NumRate3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.NumRate3LColumn), Value, Me.dt740_097.NumRate3LColumn.ColumnName)
            End Set
        End Property

        Public Property RataI3L() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataI3LColumn), Me.dt740_097.RataI3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataI3LColumn), Value, Me.dt740_097.RataI3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataI3L(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataI3LColumn), Me.dt740_097.RataI3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataII3L() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataII3LColumn), Me.dt740_097.RataII3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataII3LColumn), Value, Me.dt740_097.RataII3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII3L(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataII3LColumn), Me.dt740_097.RataII3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIII3L() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIII3LColumn), Me.dt740_097.RataIII3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.RataIII3LColumn), Value, Me.dt740_097.RataIII3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII3L(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.RataIII3LColumn), Me.dt740_097.RataIII3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno3L() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.Anno3LColumn), Me.dt740_097.Anno3LColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.Anno3LColumn), Value, Me.dt740_097.Anno3LColumn.ColumnName)
            End Set
        End Property

        Public Property FlagRataI3L() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataI3LColumn), Me.dt740_097.FlagRataI3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataI3LColumn), Value, Me.dt740_097.FlagRataI3LColumn.ColumnName)
            End Set
        End Property

        Public Property FlagRataII3L() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataII3LColumn), Me.dt740_097.FlagRataII3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataII3LColumn), Value, Me.dt740_097.FlagRataII3LColumn.ColumnName)
            End Set
        End Property

        Public Property FlagRataIII3L() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_097.FlagRataIII3LColumn), Me.dt740_097.FlagRataIII3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_097.FlagRataIII3LColumn), Value, Me.dt740_097.FlagRataIII3LColumn.ColumnName)
            End Set
        End Property

        Public Property TotCreCorr3L() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.TotCreCorr3LColumn), Me.dt740_097.TotCreCorr3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.TotCreCorr3LColumn), Value, Me.dt740_097.TotCreCorr3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreCorr3L(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.TotCreCorr3LColumn), Me.dt740_097.TotCreCorr3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AnnoH3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_097.AnnoH3Column), Me.dt740_097.AnnoH3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_097.AnnoH3Column), Value, Me.dt740_097.AnnoH3Column.ColumnName)
            End Set
        End Property

        Public Property CreGenH3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreGenH3Column), Me.dt740_097.CreGenH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.CreGenH3Column), Value, Me.dt740_097.CreGenH3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreGenH3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreGenH3Column), Me.dt740_097.CreGenH3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreFebH3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreFebH3Column), Me.dt740_097.CreFebH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.CreFebH3Column), Value, Me.dt740_097.CreFebH3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreFebH3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreFebH3Column), Me.dt740_097.CreFebH3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreMarH3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreMarH3Column), Me.dt740_097.CreMarH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.CreMarH3Column), Value, Me.dt740_097.CreMarH3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreMarH3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreMarH3Column), Me.dt740_097.CreMarH3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAprH3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_097.CreAprH3Column), Me.dt740_097.CreAprH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_097.CreAprH3Column), Value, Me.dt740_097.CreAprH3Column.ColumnName)
            End Set
        End Property
    End Class

End Class

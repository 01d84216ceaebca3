' Provides typed accessors for a row of the ds740_642 data set. Each property maps to one column
' exposed by dt740_642 and hands conversion and storage to the DataRowBase helpers. Getters pass
' the current cell from MyBase.Item and the column name to GetFieldlong, GetFieldInt or
' GetFieldString. Setters pass the current cell, the new value and the column name to SetField.
' Each Long column appears twice: as a read/write property and as a read-only overload that takes
' bolNegative and forwards it to GetFieldlong.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_642
    Inherits DataSetBase

    Partial Public Class _740_642Row
        Inherits DataRowBase

        ''' <summary>
        ''' The column object is used twice on each call: once to fetch the current cell through
        ''' MyBase.Item, and once for its ColumnName, which the base helper receives alongside the
        ''' cell.
        ''' </summary>
        Public Property L33AltreRit() As Long
            Get
                ' The parameterless getter always forwards False as the last argument. Reading
                ' L33AltreRit is therefore the same as reading L33AltreRit(False).
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L33AltreRitColumn), dt740_642.L33AltreRitColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the existing cell first, then the new value, then the column
                ' name. With Option Strict Off, value is handed over without an explicit
                ' conversion.
                MyBase.SetField(MyBase.Item(dt740_642.L33AltreRitColumn), value, dt740_642.L33AltreRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as the read/write property but passes the caller's
        ''' flag to GetFieldlong. For example, L33AltreRit(True) forwards True. It has no setter, so
        ''' writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property L33AltreRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L33AltreRitColumn), dt740_642.L33AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L33, L34c1, L34c2, L34c3, TotRedCampione, L24c2 and L24c4 repeat the same two-member
        ''' pattern, each bound to its own column.
        ''' </summary>
        Public Property L33() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L33Column), dt740_642.L33Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L33Column), value, dt740_642.L33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L33Column), dt740_642.L33Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L34c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c1Column), dt740_642.L34c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L34c1Column), value, dt740_642.L34c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c1Column), dt740_642.L34c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L34c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c2Column), dt740_642.L34c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L34c2Column), value, dt740_642.L34c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c2Column), dt740_642.L34c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L34c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c3Column), dt740_642.L34c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L34c3Column), value, dt740_642.L34c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L34c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L34c3Column), dt740_642.L34c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing here computes this value from the other columns. It returns whatever was set or
        ''' loaded into its own column.
        ''' </summary>
        Public Property TotRedCampione() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.TotRedCampioneColumn), dt740_642.TotRedCampioneColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.TotRedCampioneColumn), value, dt740_642.TotRedCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.TotRedCampioneColumn), dt740_642.TotRedCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The String and Integer accessors call GetFieldString and GetFieldInt with no third
        ''' argument, so none of them has a bolNegative overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_642.Sys_NumArcColumn), dt740_642.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.Sys_NumArcColumn), value, dt740_642.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity has a public setter, so callers can assign it through SetField like any
        ''' other column.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_642.Sys_IdentityColumn), dt740_642.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.Sys_IdentityColumn), value, dt740_642.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is read through GetFieldInt, the same helper as Sys_Identity. Both return Integer,
        ''' while the numbered columns return Long.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_642.Sys_NumDicColumn), dt740_642.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.Sys_NumDicColumn), value, dt740_642.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' These are declared after the Sys_ properties but behave like the L33 group. Declaration
        ''' order does not affect lookup, since every access goes by column object.
        ''' </summary>
        Public Property L24c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L24c2Column), dt740_642.L24c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L24c2Column), value, dt740_642.L24c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L24c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L24c2Column), dt740_642.L24c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L24c4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L24c4Column), dt740_642.L24c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_642.L24c4Column), value, dt740_642.L24c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GetFieldlong receives bolNegative unchanged. L24c4(True) and L24c4 read the same cell
        ''' and differ only in that flag.
        ''' </summary>
        Public ReadOnly Property L24c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_642.L24c4Column), dt740_642.L24c4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

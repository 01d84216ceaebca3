' Exposes columns of the dt740_103 table as typed properties on its row class: string VarDimCod
' columns 19 through 27, each followed by a Long VarDimVal column of the same number, then Long FC
' columns 31 through 37. Every accessor gets its DataColumn from the row's dt740_103 member, reads
' the row's current cell through the Me(column) indexer, and passes that cell and the column's
' ColumnName to DataRowBase helpers: GetFieldString for strings, GetFieldlong for Longs, SetField
' for writes. Each Long column except FC37 also has a read-only overload taking bolNegative, and
' its plain getter passes False in that position. No fields are declared here, so the properties
' keep no state beyond the row and can be used in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_103
    Inherits DataSetBase

    Partial Public Class _740_103Row
        Inherits DataRowBase

        ''' <summary>
        ''' String column accessor; unlike the Long columns it has no bolNegative overload, so there
        ''' is only one way to read it.
        ''' </summary>
        Public Property VarDimCod19() As String
            Get
                ' Me(column) is the DataRow indexer, so the raw cell value is fetched before
                ' GetFieldString runs; on a deleted row this read throws before the helper sees
                ' anything.
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod19Column), Me.dt740_103.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the cell's current value, read through the indexer at call time,
                ' together with the new value and the column name, so the same deleted-row
                ' exception applies to writes.
                MyBase.SetField(Me(Me.dt740_103.VarDimCod19Column), value, Me.dt740_103.VarDimCod19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain Long getter and setter; reading it gives the same result as VarDimVal19(False),
        ''' because both pass the same column and cell to GetFieldlong and differ only in that flag.
        ''' </summary>
        Public Property VarDimVal19() As Long
            Get
                ' The literal False fills the bolNegative slot of GetFieldlong; for example,
                ' row.VarDimVal19 and row.VarDimVal19(False) make identical calls.
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal19Column), Me.dt740_103.VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long value reaches SetField unchanged, with no sign or range handling here;
                ' any conversion is left to the base helper.
                MyBase.SetField(Me(Me.dt740_103.VarDimVal19Column), value, Me.dt740_103.VarDimVal19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that lets callers choose the bolNegative argument; VB selects it only
        ''' when an argument is given, as in row.VarDimVal19(True).
        ''' </summary>
        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                ' This differs from the plain getter only in forwarding the caller's flag instead
                ' of False.
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal19Column), Me.dt740_103.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as VarDimCod19, bound to VarDimCod20Column; copies of this block must keep
        ''' every column reference pointing at the same column.
        ''' </summary>
        Public Property VarDimCod20() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod20Column), Me.dt740_103.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod20Column), value, Me.dt740_103.VarDimCod20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter, the setter and the overload below all use VarDimVal20Column; mixing in
        ''' another number would read one column and write a different one.
        ''' </summary>
        Public Property VarDimVal20() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal20Column), Me.dt740_103.VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal20Column), value, Me.dt740_103.VarDimVal20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only by declaration, so row.VarDimVal20(True) = x does not compile; writes go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal20Column), Me.dt740_103.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor bound to VarDimCod21Column in both getter and setter.
        ''' </summary>
        Public Property VarDimCod21() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod21Column), Me.dt740_103.VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod21Column), value, Me.dt740_103.VarDimCod21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long pair for column 21; reading without an argument is the same as VarDimVal21(False).
        ''' </summary>
        Public Property VarDimVal21() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal21Column), Me.dt740_103.VarDimVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal21Column), value, Me.dt740_103.VarDimVal21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative straight to GetFieldlong for VarDimVal21Column.
        ''' </summary>
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal21Column), Me.dt740_103.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Column 22 code accessor, paired by number with VarDimVal22 below.
        ''' </summary>
        Public Property VarDimCod22() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod22Column), Me.dt740_103.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod22Column), value, Me.dt740_103.VarDimCod22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for VarDimVal22Column, using the same GetFieldlong and SetField path as
        ''' the other value columns.
        ''' </summary>
        Public Property VarDimVal22() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal22Column), Me.dt740_103.VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal22Column), value, Me.dt740_103.VarDimVal22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is only forwarded; this property does no arithmetic of its own.
        ''' </summary>
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal22Column), Me.dt740_103.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor for column 23.
        ''' </summary>
        Public Property VarDimCod23() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod23Column), Me.dt740_103.VarDimCod23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod23Column), value, Me.dt740_103.VarDimCod23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for column 23; its getter hard-codes False for the flag.
        ''' </summary>
        Public Property VarDimVal23() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal23Column), Me.dt740_103.VarDimVal23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal23Column), value, Me.dt740_103.VarDimVal23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 23 that forwards the caller's flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal23(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal23Column), Me.dt740_103.VarDimVal23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor for column 24.
        ''' </summary>
        Public Property VarDimCod24() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod24Column), Me.dt740_103.VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod24Column), value, Me.dt740_103.VarDimCod24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for column 24, following the same read and write path.
        ''' </summary>
        Public Property VarDimVal24() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal24Column), Me.dt740_103.VarDimVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal24Column), value, Me.dt740_103.VarDimVal24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 24; omitting the argument selects the writable property above.
        ''' </summary>
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal24Column), Me.dt740_103.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor for column 25.
        ''' </summary>
        Public Property VarDimCod25() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod25Column), Me.dt740_103.VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod25Column), value, Me.dt740_103.VarDimCod25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for column 25.
        ''' </summary>
        Public Property VarDimVal25() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal25Column), Me.dt740_103.VarDimVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal25Column), value, Me.dt740_103.VarDimVal25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 25 with the caller's flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal25Column), Me.dt740_103.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor for column 26.
        ''' </summary>
        Public Property VarDimCod26() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod26Column), Me.dt740_103.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod26Column), value, Me.dt740_103.VarDimCod26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor for column 26.
        ''' </summary>
        Public Property VarDimVal26() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal26Column), Me.dt740_103.VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal26Column), value, Me.dt740_103.VarDimVal26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 26 with the caller's flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal26Column), Me.dt740_103.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last code column in the numbered run, bound to VarDimCod27Column.
        ''' </summary>
        Public Property VarDimCod27() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod27Column), Me.dt740_103.VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_103.VarDimCod27Column), value, Me.dt740_103.VarDimCod27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last value column in the run; getter and setter both use VarDimVal27Column.
        ''' </summary>
        Public Property VarDimVal27() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal27Column), Me.dt740_103.VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.VarDimVal27Column), value, Me.dt740_103.VarDimVal27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for column 27; the VarDimVal overloads end here and the FC columns begin.
        ''' </summary>
        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal27Column), Me.dt740_103.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The FC columns have no matching string code column but use the same Long getter, setter
        ''' and bolNegative overload shape.
        ''' </summary>
        Public Property FC31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC31Column), Me.dt740_103.FC31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC31Column), value, Me.dt740_103.FC31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the VarDimVal columns, FC31 and FC31(False) make identical GetFieldlong calls.
        ''' </summary>
        Public ReadOnly Property FC31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC31Column), Me.dt740_103.FC31Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for FC32Column.
        ''' </summary>
        Public Property FC32() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC32Column), Me.dt740_103.FC32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC32Column), value, Me.dt740_103.FC32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC32.
        ''' </summary>
        Public ReadOnly Property FC32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC32Column), Me.dt740_103.FC32Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for FC33Column.
        ''' </summary>
        Public Property FC33() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC33Column), Me.dt740_103.FC33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC33Column), value, Me.dt740_103.FC33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC33.
        ''' </summary>
        Public ReadOnly Property FC33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC33Column), Me.dt740_103.FC33Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for FC34Column.
        ''' </summary>
        Public Property FC34() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC34Column), Me.dt740_103.FC34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC34Column), value, Me.dt740_103.FC34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC34.
        ''' </summary>
        Public ReadOnly Property FC34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC34Column), Me.dt740_103.FC34Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for FC35Column.
        ''' </summary>
        Public Property FC35() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC35Column), Me.dt740_103.FC35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC35Column), value, Me.dt740_103.FC35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC35.
        ''' </summary>
        Public ReadOnly Property FC35(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC35Column), Me.dt740_103.FC35Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FC36PerdLim, FC36PerdPiena and FC36 are three separate columns; none is computed from
        ''' the others here, so writing one leaves the other two as they are.
        ''' </summary>
        Public Property FC36PerdLim() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36PerdLimColumn), Me.dt740_103.FC36PerdLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC36PerdLimColumn), value, Me.dt740_103.FC36PerdLimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC36PerdLim.
        ''' </summary>
        Public ReadOnly Property FC36PerdLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36PerdLimColumn), Me.dt740_103.FC36PerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Separate stored column; its value is not tied to FC36PerdLim by this code.
        ''' </summary>
        Public Property FC36PerdPiena() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36PerdPienaColumn), Me.dt740_103.FC36PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC36PerdPienaColumn), value, Me.dt740_103.FC36PerdPienaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC36PerdPiena.
        ''' </summary>
        Public ReadOnly Property FC36PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36PerdPienaColumn), Me.dt740_103.FC36PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FC36 is read and written directly from its own column, not derived from the two FC36
        ''' columns above.
        ''' </summary>
        Public Property FC36() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36Column), Me.dt740_103.FC36Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_103.FC36Column), value, Me.dt740_103.FC36Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for FC36.
        ''' </summary>
        Public ReadOnly Property FC36(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC36Column), Me.dt740_103.FC36Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FC37 has only the read-write property and no bolNegative overload, so FC37(True) does
        ''' not compile and reads always pass False.
        ''' </summary>
        Public Property FC37() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC37Column), Me.dt740_103.FC37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes to FC37 take the same SetField path as every other column.
                MyBase.SetField(Me(Me.dt740_103.FC37Column), value, Me.dt740_103.FC37Column.ColumnName)
            End Set
        End Property
    End Class

End Class

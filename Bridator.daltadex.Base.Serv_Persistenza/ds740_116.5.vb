' Exposes the columns of one row of the dt740_116 table as typed properties. Each getter reads the
' raw cell through the row indexer and hands it to a read helper inherited from DataRowBase, and
' each setter hands it to the inherited SetField. Every accessor resolves its column through the
' column objects of the row's dt740_116 table, so the column read and the name passed to the
' helper always match. Most Long columns come in pairs: a read-write property that passes False as
' the sign flag, and a read-only overload that forwards the caller's flag to GetFieldlong. Short
' and String columns have a single read-write property with no flag.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_116
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_116Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' R5Reddito_2 through R5Reddito_5 all follow one pattern, each amount paired with the
        ''' R5CodiceReddito Short column of the same number from _3 onward. Adding a slot means the
        ''' table must expose matching R5Reddito_n and R5CodiceReddito_n column objects, because
        ''' every accessor reaches its cell only through dt740_116.
        ''' </summary>
        Public Property R5Reddito_2() As Long
            Get
                ' Me.Item with a DataColumn returns the stored object, which may be DBNull.
                ' Turning that into a Long is left entirely to GetFieldlong, so this getter does
                ' no null or type check of its own. The column name is passed separately so the
                ' helper has it without reading the column object again.
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_2Column), Me.dt740_116.R5Reddito_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me.Item is evaluated before SetField runs, so the helper receives the value
                ' currently in the cell alongside the new one and the column name. Any comparison
                ' of old and new values therefore depends on this argument order. Swapping the
                ' first two arguments would silently change what SetField sees.
                Me.SetField(Me.Item(Me.dt740_116.R5Reddito_2Column), value, Me.dt740_116.R5Reddito_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload differs from the property above only by its Boolean parameter.
        ''' Visual Basic picks it when an argument is supplied, for example R5Reddito_2(True), and
        ''' picks the parameterless form otherwise. R5Reddito_2(False) returns exactly what
        ''' R5Reddito_2 returns, since both make the same GetFieldlong call. No setter is declared,
        ''' so the flag affects reading only.
        ''' </summary>
        Public ReadOnly Property R5Reddito_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_2Column), Me.dt740_116.R5Reddito_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are read with GetFieldShort, which takes no sign flag, so Short properties
        ''' have no Boolean overload. Assigning a value wider than Short does not reach SetField as
        ''' a Short, because the parameter type limits it first.
        ''' </summary>
        Public Property R5CodiceReddito_3() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_116.R5CodiceReddito_3Column), Me.dt740_116.R5CodiceReddito_3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_116.R5CodiceReddito_3Column), value, Me.dt740_116.R5CodiceReddito_3Column.ColumnName)
            End Set
        End Property

        Public Property R5Reddito_3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_3Column), Me.dt740_116.R5Reddito_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5Reddito_3Column), value, Me.dt740_116.R5Reddito_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload forwards bolNegative unchanged. Callers that need the flag must use
        ''' this form, because the plain R5Reddito_3 always passes False.
        ''' </summary>
        Public ReadOnly Property R5Reddito_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_3Column), Me.dt740_116.R5Reddito_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 4 mirrors slot 3. Its code and its amount are separate columns, so setting one does
        ''' not touch the other, and callers must keep them consistent themselves.
        ''' </summary>
        Public Property R5CodiceReddito_4() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_116.R5CodiceReddito_4Column), Me.dt740_116.R5CodiceReddito_4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_116.R5CodiceReddito_4Column), value, Me.dt740_116.R5CodiceReddito_4Column.ColumnName)
            End Set
        End Property

        Public Property R5Reddito_4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_4Column), Me.dt740_116.R5Reddito_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5Reddito_4Column), value, Me.dt740_116.R5Reddito_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5Reddito_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_4Column), Me.dt740_116.R5Reddito_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R5CodiceReddito_5() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_116.R5CodiceReddito_5Column), Me.dt740_116.R5CodiceReddito_5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_116.R5CodiceReddito_5Column), value, Me.dt740_116.R5CodiceReddito_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last numbered amount slot shown here. Like slots 2 to 4, it stores a Long through
        ''' SetField and reads back through GetFieldlong.
        ''' </summary>
        Public Property R5Reddito_5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_5Column), Me.dt740_116.R5Reddito_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5Reddito_5Column), value, Me.dt740_116.R5Reddito_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5Reddito_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5Reddito_5Column), Me.dt740_116.R5Reddito_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R5Red uses the same Long pair as the numbered amounts but stands alone, without a code
        ''' column beside it.
        ''' </summary>
        Public Property R5Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5RedColumn), Me.dt740_116.R5RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5RedColumn), value, Me.dt740_116.R5RedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5RedColumn), Me.dt740_116.R5RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns go through GetFieldString, with no flag and no parsing, so R5PerDal hands
        ''' back whatever text the helper yields. Any format expected of this value is not checked
        ''' here.
        ''' </summary>
        Public Property R5PerDal() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_116.R5PerDalColumn), Me.dt740_116.R5PerDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_116.R5PerDalColumn), value, Me.dt740_116.R5PerDalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R5PerAl is read and written independently of R5PerDal. Nothing in this row relates the
        ''' two values, so any ordering between them must be kept by the caller.
        ''' </summary>
        Public Property R5PerAl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_116.R5PerAlColumn), Me.dt740_116.R5PerAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_116.R5PerAlColumn), value, Me.dt740_116.R5PerAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R5Codice is typed String, unlike the Short R5CodiceReddito_n and R5CodiceContrSosp
        ''' columns, so it uses GetFieldString instead of GetFieldShort. Changing a column's type
        ''' means changing both the property type and the helper called, in the getter and the
        ''' setter.
        ''' </summary>
        Public Property R5Codice() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_116.R5CodiceColumn), Me.dt740_116.R5CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_116.R5CodiceColumn), value, Me.dt740_116.R5CodiceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R5Dov and R5Vers below are independent Long pairs. The row keeps no sum or difference of
        ''' them, so any derived figure must be computed by the caller from these properties.
        ''' </summary>
        Public Property R5Dov() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5DovColumn), Me.dt740_116.R5DovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5DovColumn), value, Me.dt740_116.R5DovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5Dov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5DovColumn), Me.dt740_116.R5DovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R5Vers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5VersColumn), Me.dt740_116.R5VersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5VersColumn), value, Me.dt740_116.R5VersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding as the other flagged overloads. R5Vers(False) and R5Vers give identical
        ''' results.
        ''' </summary>
        Public ReadOnly Property R5Vers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5VersColumn), Me.dt740_116.R5VersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short code column paired with the R5ContrSosp amount that follows. As with the income
        ''' slots, the two are stored in separate columns.
        ''' </summary>
        Public Property R5CodiceContrSosp() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_116.R5CodiceContrSospColumn), Me.dt740_116.R5CodiceContrSospColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_116.R5CodiceContrSospColumn), value, Me.dt740_116.R5CodiceContrSospColumn.ColumnName)
            End Set
        End Property

        Public Property R5ContrSosp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5ContrSospColumn), Me.dt740_116.R5ContrSospColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R5ContrSospColumn), value, Me.dt740_116.R5ContrSospColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged view of R5ContrSosp. Writes still go through the parameterless
        ''' property's setter.
        ''' </summary>
        Public ReadOnly Property R5ContrSosp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R5ContrSospColumn), Me.dt740_116.R5ContrSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R6c1 and R6c2 each get the full Long pair. Each resolves its own column, so a misnamed
        ''' column reference here would read or write the wrong cell without any error.
        ''' </summary>
        Public Property R6c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R6c1Column), Me.dt740_116.R6c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R6c1Column), value, Me.dt740_116.R6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R6c1Column), Me.dt740_116.R6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R6c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R6c2Column), Me.dt740_116.R6c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R6c2Column), value, Me.dt740_116.R6c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R6c2Column), Me.dt740_116.R6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R7 follows the same Long pattern: False is fixed in the read-write getter, and the
        ''' caller's flag is used in the overload.
        ''' </summary>
        Public Property R7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R7Column), Me.dt740_116.R7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R7Column), value, Me.dt740_116.R7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R7Column), Me.dt740_116.R7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2ImpCol27 and R3ImpCol27 carry prefixes different from the surrounding R5 to R8 fields
        ''' but are accessed identically. Nothing in this row links them to other columns.
        ''' </summary>
        Public Property R2ImpCol27() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R2ImpCol27Column), Me.dt740_116.R2ImpCol27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R2ImpCol27Column), value, Me.dt740_116.R2ImpCol27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2ImpCol27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R2ImpCol27Column), Me.dt740_116.R2ImpCol27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R3ImpCol27() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R3ImpCol27Column), Me.dt740_116.R3ImpCol27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R3ImpCol27Column), value, Me.dt740_116.R3ImpCol27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R3ImpCol27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R3ImpCol27Column), Me.dt740_116.R3ImpCol27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R8c1 to R8c3 repeat the Long pair three times. Each getter and setter names its own
        ''' column twice, once for Me.Item and once for ColumnName, and both must refer to the same
        ''' column.
        ''' </summary>
        Public Property R8c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c1Column), Me.dt740_116.R8c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R8c1Column), value, Me.dt740_116.R8c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c1Column), Me.dt740_116.R8c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R8c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c2Column), Me.dt740_116.R8c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R8c2Column), value, Me.dt740_116.R8c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R8c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c2Column), Me.dt740_116.R8c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R8c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c3Column), Me.dt740_116.R8c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.R8c3Column), value, Me.dt740_116.R8c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R8c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R8c3Column), Me.dt740_116.R8c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler01 and Filler02 are exposed and written exactly like data columns, so they pass
        ''' through the same GetFieldlong and SetField helpers as every other Long field.
        ''' </summary>
        Public Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.Filler01Column), Me.dt740_116.Filler01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.Filler01Column), value, Me.dt740_116.Filler01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.Filler01Column), Me.dt740_116.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler02() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.Filler02Column), Me.dt740_116.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_116.Filler02Column), value, Me.dt740_116.Filler02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.Filler02Column), Me.dt740_116.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R9c1 is declared here only as the read-write property, whose getter passes False. Code
        ''' that needs a flagged read of it cannot use an overload from this class.
        ''' </summary>
        Public Property R9c1() As Long
            Get
                ' Same call shape as every other Long getter: the cell comes from Me.Item, the
                ' name from ColumnName, and the flag is False.
                Return Me.GetFieldlong(Me.Item(Me.dt740_116.R9c1Column), Me.dt740_116.R9c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Passes the current cell, the new value and the column name to SetField, in the
                ' same order as every setter in this row.
                Me.SetField(Me.Item(Me.dt740_116.R9c1Column), value, Me.dt740_116.R9c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class

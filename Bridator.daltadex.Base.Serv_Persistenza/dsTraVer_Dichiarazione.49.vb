' Typed accessors for rows of the dtF24_100 table in the dsTraVer_Dichiarazione dataset, built on
' the framework's DataSetBase and DataRowBase classes. Every property takes the same path. The
' getter indexes the row with a column object from dtF24_100 and hands that raw cell value and the
' column's name to a base-class reader, GetFieldString or GetFieldShort. The setter hands the
' current cell value, the new value and the column name to the base SetField. The properties hold
' no values of their own, so each read and write goes through the row's cells, grouped by the
' suffixes Irap1, Irap2, Irap2N, IrapCre and IVS1 to IVS4 with their N twins.
Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _F24_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed as String, so no date format is checked by this property, and whatever text the
        ''' caller assigns goes on to SetField as given.
        ''' </summary>
        Public Property DatVarIrap1 As String
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn. It throws if the row has
                ' been deleted or the column belongs to another table, so such errors surface here
                ' before GetFieldString runs.
                Return GetFieldString(Me(dtF24_100.DatVarIrap1Column), dtF24_100.DatVarIrap1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell is read first and passed as the first argument, so SetField
                ' receives old and new value together. On a deleted row this read throws before
                ' any write is attempted.
                SetField(Me(dtF24_100.DatVarIrap1Column), value, dtF24_100.DatVarIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pairs with DatVarIrap1 by suffix. Both are plain strings, so any check that they agree
        ''' must happen outside this row class.
        ''' </summary>
        Public Property OraVarIrap1 As String
            Get
                ' The column name comes from ColumnName at call time, so renaming the column in
                ' the table changes the name the helper receives without touching this code.
                Return GetFieldString(Me(dtF24_100.OraVarIrap1Column), dtF24_100.OraVarIrap1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.OraVarIrap1Column), value, dtF24_100.OraVarIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts the Irap2 group: DataRif, NumVer, NumRate and NumGG, then the same four with an N
        ''' suffix, then Var, TraError, DatVar and OraVar.
        ''' </summary>
        Public Property DataRifIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIrap2Column), dtF24_100.DataRifIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIrap2Column), value, dtF24_100.DataRifIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as String although the name suggests a number, so callers compare it as text.
        ''' Making it numeric means changing the property type, the reader helper and SetField's
        ''' value together.
        ''' </summary>
        Public Property NumVerIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIrap2Column), dtF24_100.NumVerIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIrap2Column), value, dtF24_100.NumVerIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short properties read through GetFieldShort, so conversion of the stored cell to Short
        ''' is left to the base class rather than done here.
        ''' </summary>
        Public Property NumRateIrap2 As Short
            Get
                ' Changing this property's type without also changing GetFieldShort would leave
                ' the getter returning a value converted for the wrong type.
                Return GetFieldShort(Me(dtF24_100.NumRateIrap2Column), dtF24_100.NumRateIrap2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is already a Short here. For example, assigning 40000 from an Integer
                ' with implicit conversion raises OverflowException at the caller, before SetField
                ' is reached, because Short stops at 32767.
                SetField(Me(dtF24_100.NumRateIrap2Column), value, dtF24_100.NumRateIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short handling as NumRateIrap2, bound to its own NumGGIrap2Column.
        ''' </summary>
        Public Property NumGGIrap2 As Short
            Get
                Return GetFieldShort(Me(dtF24_100.NumGGIrap2Column), dtF24_100.NumGGIrap2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtF24_100.NumGGIrap2Column), value, dtF24_100.NumGGIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N-suffixed properties mirror the Irap2 ones member for member, each bound to its own
        ''' ...NColumn.
        ''' </summary>
        Public Property DataRifIrap2N As String
            Get
                ' Getter and setter must name the same column. A copy that left one side on
                ' DataRifIrap2Column would read one cell and write another.
                Return GetFieldString(Me(dtF24_100.DataRifIrap2NColumn), dtF24_100.DataRifIrap2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIrap2NColumn), value, dtF24_100.DataRifIrap2NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIrap2N As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIrap2NColumn), dtF24_100.NumVerIrap2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIrap2NColumn), value, dtF24_100.NumVerIrap2NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short, like NumRateIrap2. The N twin goes through the same GetFieldShort and SetField
        ''' path on NumRateIrap2NColumn.
        ''' </summary>
        Public Property NumRateIrap2N As Short
            Get
                Return GetFieldShort(Me(dtF24_100.NumRateIrap2NColumn), dtF24_100.NumRateIrap2NColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtF24_100.NumRateIrap2NColumn), value, dtF24_100.NumRateIrap2NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short, mirroring NumGGIrap2 on NumGGIrap2NColumn.
        ''' </summary>
        Public Property NumGGIrap2N As Short
            Get
                Return GetFieldShort(Me(dtF24_100.NumGGIrap2NColumn), dtF24_100.NumGGIrap2NColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtF24_100.NumGGIrap2NColumn), value, dtF24_100.NumGGIrap2NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarIrap2 is String. Any fixed set of allowed values is not enforced by this accessor.
        ''' </summary>
        Public Property VarIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.VarIrap2Column), dtF24_100.VarIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.VarIrap2Column), value, dtF24_100.VarIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraErrorIrap2 is a plain String cell in the same row, so writing it changes the row like
        ''' any other field.
        ''' </summary>
        Public Property TraErrorIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.TraErrorIrap2Column), dtF24_100.TraErrorIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.TraErrorIrap2Column), value, dtF24_100.TraErrorIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarIrap2 and OraVarIrap2 repeat the Irap1 string pair for the Irap2 group, each on
        ''' its own column.
        ''' </summary>
        Public Property DatVarIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.DatVarIrap2Column), dtF24_100.DatVarIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DatVarIrap2Column), value, dtF24_100.DatVarIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, so no time format is checked before SetField.
        ''' </summary>
        Public Property OraVarIrap2 As String
            Get
                Return GetFieldString(Me(dtF24_100.OraVarIrap2Column), dtF24_100.OraVarIrap2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.OraVarIrap2Column), value, dtF24_100.OraVarIrap2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRifIrapCre stands alone, with no NumVer, NumRate or N twin among these properties.
        ''' </summary>
        Public Property DataRifIrapCre As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIrapCreColumn), dtF24_100.DataRifIrapCreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIrapCreColumn), value, dtF24_100.DataRifIrapCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each IVS group, 1 to 4, has the same five members: DataRif, NumVer, their N twins, and
        ''' Var. None of them has NumRate or NumGG properties.
        ''' </summary>
        Public Property DataRifIVS1 As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS1Column), dtF24_100.DataRifIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS1Column), value, dtF24_100.DataRifIVS1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String, like NumVerIrap2, so values are compared as text.
        ''' </summary>
        Public Property NumVerIVS1 As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS1Column), dtF24_100.NumVerIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS1Column), value, dtF24_100.NumVerIVS1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N twin of DataRifIVS1 on its own DataRifIVS1NColumn. The getter and setter must stay on
        ''' that column together.
        ''' </summary>
        Public Property DataRifIVS1N As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS1NColumn), dtF24_100.DataRifIVS1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS1NColumn), value, dtF24_100.DataRifIVS1NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS1N As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS1NColumn), dtF24_100.NumVerIVS1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS1NColumn), value, dtF24_100.NumVerIVS1NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Closes the IVS1 group. VarIVS1 is a String cell with no validation in the accessor.
        ''' </summary>
        Public Property VarIVS1 As String
            Get
                Return GetFieldString(Me(dtF24_100.VarIVS1Column), dtF24_100.VarIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.VarIVS1Column), value, dtF24_100.VarIVS1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IVS2 group repeats the IVS1 layout. Only the digit in each column name changes,
        ''' which is where copy errors would hide.
        ''' </summary>
        Public Property DataRifIVS2 As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS2Column), dtF24_100.DataRifIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS2Column), value, dtF24_100.DataRifIVS2Column.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS2 As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS2Column), dtF24_100.NumVerIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS2Column), value, dtF24_100.NumVerIVS2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes DataRifIVS2NColumn, not DataRifIVS2Column.
        ''' </summary>
        Public Property DataRifIVS2N As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS2NColumn), dtF24_100.DataRifIVS2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS2NColumn), value, dtF24_100.DataRifIVS2NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS2N As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS2NColumn), dtF24_100.NumVerIVS2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS2NColumn), value, dtF24_100.NumVerIVS2NColumn.ColumnName)
            End Set
        End Property

        Public Property VarIVS2 As String
            Get
                Return GetFieldString(Me(dtF24_100.VarIVS2Column), dtF24_100.VarIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.VarIVS2Column), value, dtF24_100.VarIVS2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IVS3 group follows the same five-member layout on IVS3 columns.
        ''' </summary>
        Public Property DataRifIVS3 As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS3Column), dtF24_100.DataRifIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS3Column), value, dtF24_100.DataRifIVS3Column.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS3 As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS3Column), dtF24_100.NumVerIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS3Column), value, dtF24_100.NumVerIVS3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N twin bound to DataRifIVS3NColumn in both getter and setter.
        ''' </summary>
        Public Property DataRifIVS3N As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS3NColumn), dtF24_100.DataRifIVS3NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS3NColumn), value, dtF24_100.DataRifIVS3NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS3N As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS3NColumn), dtF24_100.NumVerIVS3NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS3NColumn), value, dtF24_100.NumVerIVS3NColumn.ColumnName)
            End Set
        End Property

        Public Property VarIVS3 As String
            Get
                Return GetFieldString(Me(dtF24_100.VarIVS3Column), dtF24_100.VarIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.VarIVS3Column), value, dtF24_100.VarIVS3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IVS4 group repeats the layout once more on IVS4 columns.
        ''' </summary>
        Public Property DataRifIVS4 As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS4Column), dtF24_100.DataRifIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS4Column), value, dtF24_100.DataRifIVS4Column.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS4 As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS4Column), dtF24_100.NumVerIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS4Column), value, dtF24_100.NumVerIVS4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N twin bound to DataRifIVS4NColumn in both getter and setter.
        ''' </summary>
        Public Property DataRifIVS4N As String
            Get
                Return GetFieldString(Me(dtF24_100.DataRifIVS4NColumn), dtF24_100.DataRifIVS4NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.DataRifIVS4NColumn), value, dtF24_100.DataRifIVS4NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIVS4N As String
            Get
                Return GetFieldString(Me(dtF24_100.NumVerIVS4NColumn), dtF24_100.NumVerIVS4NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.NumVerIVS4NColumn), value, dtF24_100.NumVerIVS4NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarIVS4 is a String read through GetFieldString, like the other Var members.
        ''' </summary>
        Public Property VarIVS4 As String
            Get
                Return GetFieldString(Me(dtF24_100.VarIVS4Column), dtF24_100.VarIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_100.VarIVS4Column), value, dtF24_100.VarIVS4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared after the IVS4 group but bound to TraErrorIVS1Column. Where a property sits in
        ''' the class has no effect on the column it uses.
        ''' </summary>
        Public Property TraErrorIVS1 As String
            Get
                Return GetFieldString(Me(dtF24_100.TraErrorIVS1Column), dtF24_100.TraErrorIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every setter here, it reads the current cell before SetField, so the same
                ' deleted-row and wrong-table exceptions apply on write.
                SetField(Me(dtF24_100.TraErrorIVS1Column), value, dtF24_100.TraErrorIVS1Column.ColumnName)
            End Set
        End Property

    End Class

End Class

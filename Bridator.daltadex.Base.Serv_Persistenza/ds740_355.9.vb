' Exposes typed access to the cells of one data row: each column reachable through dt740_355 gets
' a String code property or a Long value property on the nested row class _740_355Row. Every
' getter reads the current cell with the row indexer and hands it, with the column name, to
' GetFieldString or GetFieldlong. Every setter hands the old cell, the new value and the column
' name to SetField. Nothing is cached or checked here, so conversion and empty-cell handling rest
' entirely on those helpers. Value columns also get a read-only overload that takes a bolNegative
' flag and passes it to GetFieldlong untouched.
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_355
    Inherits DataSetBase


    Partial Public Class _740_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only: this overload has no setter, so a value can be read with an explicit flag but
        ''' never assigned through it. The Boolean is the only thing that distinguishes it from a
        ''' plain getter, and only GetFieldlong decides what the flag does.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal28(bolNegative As Boolean) As Long
            Get
                ' Me(column) uses the DataRow indexer, which throws if the row has been deleted or
                ' if the column does not belong to this row's table. That failure happens before
                ' GetFieldlong runs.
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal28Column), dt740_355.F55_VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code and value columns with the same numeric suffix are stored in separate cells.
        ''' Assigning one never updates the other, so a caller that keeps a code and its value
        ''' consistent must set both.
        ''' </summary>
        Public Property F55_VarDimCod31 As String
            Get
                ' There is no backing field: each read goes back to the row, so the next get sees
                ' a change made through the indexer or through another property.
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod31Column), dt740_355.F55_VarDimCod31Column.ColumnName)
            End Get
            Set(Value As String)
                ' The current cell is evaluated first, as the first argument, so assigning on a
                ' deleted row throws from the indexer before SetField is reached. The string is
                ' passed on as given, with no trimming or length check in this property.
                Me.SetField(Me(dt740_355.F55_VarDimCod31Column), Value, dt740_355.F55_VarDimCod31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter fixes the flag at False. For any row, F55_VarDimVal31 and
        ''' F55_VarDimVal31(False) therefore make the same GetFieldlong call and return the same
        ''' Long.
        ''' </summary>
        Public Property F55_VarDimVal31 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal31Column), dt740_355.F55_VarDimVal31Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Only the read side takes bolNegative. The setter passes the Long to SetField as
                ' it is, with no flag to choose how it is stored.
                Me.SetField(Me(dt740_355.F55_VarDimVal31Column), Value, dt740_355.F55_VarDimVal31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks between the two F55_VarDimVal31 properties by argument list. With no
        ''' argument it uses the settable one, and with one Boolean it uses this one. Because this
        ''' one is read-only, an assignment such as row.F55_VarDimVal31(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal31(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal31Column), dt740_355.F55_VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod32 As String
            Get
                ' Each property passes both the column object and its ColumnName. The cell lookup
                ' uses the object, and the name is only an argument to the helper, so a new
                ' property should take both from the same column, as every member here does.
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod32Column), dt740_355.F55_VarDimCod32Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod32Column), Value, dt740_355.F55_VarDimCod32Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal32 As Long
            Get
                ' This is the default read of a value column: bolNegative is False, which matches
                ' the explicit overload below when it is called with False.
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal32Column), dt740_355.F55_VarDimVal32Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal32Column), Value, dt740_355.F55_VarDimVal32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal32(bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as in the other overloads, so True and False lead to
                ' different results only through what GetFieldlong does with them.
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal32Column), dt740_355.F55_VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod33 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod33Column), dt740_355.F55_VarDimCod33Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod33Column), Value, dt740_355.F55_VarDimCod33Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal33 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal33Column), dt740_355.F55_VarDimVal33Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal33Column), Value, dt740_355.F55_VarDimVal33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal33(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal33Column), dt740_355.F55_VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod34 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod34Column), dt740_355.F55_VarDimCod34Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod34Column), Value, dt740_355.F55_VarDimCod34Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal34 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal34Column), dt740_355.F55_VarDimVal34Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal34Column), Value, dt740_355.F55_VarDimVal34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal34(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal34Column), dt740_355.F55_VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod40 As String
            Get
                ' Code properties return whatever GetFieldString produces. For an empty or DBNull
                ' cell, callers see that helper's result, because the getter adds no null check of
                ' its own.
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod40Column), dt740_355.F55_VarDimCod40Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod40Column), Value, dt740_355.F55_VarDimCod40Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal40 As Long
            Get
                ' Example: for a row whose Val40 cell holds 7, this getter calls GetFieldlong with
                ' that cell, the column name and False, exactly as F55_VarDimVal40(False) does.
                ' Only a True argument can make the two reads differ.
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal40Column), dt740_355.F55_VarDimVal40Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal40Column), Value, dt740_355.F55_VarDimVal40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal40(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal40Column), dt740_355.F55_VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod41 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod41Column), dt740_355.F55_VarDimCod41Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod41Column), Value, dt740_355.F55_VarDimCod41Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal41 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal41Column), dt740_355.F55_VarDimVal41Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal41Column), Value, dt740_355.F55_VarDimVal41Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal41(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal41Column), dt740_355.F55_VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod43 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod43Column), dt740_355.F55_VarDimCod43Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod43Column), Value, dt740_355.F55_VarDimCod43Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal43 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal43Column), dt740_355.F55_VarDimVal43Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal43Column), Value, dt740_355.F55_VarDimVal43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal43(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal43Column), dt740_355.F55_VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod44 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod44Column), dt740_355.F55_VarDimCod44Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod44Column), Value, dt740_355.F55_VarDimCod44Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal44 As Long
            Get
                ' The same getter, setter and flag overload shape is repeated for every suffix. A
                ' change to how value columns are read belongs in GetFieldlong rather than in one
                ' property, or otherwise the suffixes would behave differently.
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal44Column), dt740_355.F55_VarDimVal44Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal44Column), Value, dt740_355.F55_VarDimVal44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal44(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal44Column), dt740_355.F55_VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod47 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod47Column), dt740_355.F55_VarDimCod47Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod47Column), Value, dt740_355.F55_VarDimCod47Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal47 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal47Column), dt740_355.F55_VarDimVal47Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal47Column), Value, dt740_355.F55_VarDimVal47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal47(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal47Column), dt740_355.F55_VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod50 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod50Column), dt740_355.F55_VarDimCod50Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod50Column), Value, dt740_355.F55_VarDimCod50Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal50 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal50Column), dt740_355.F55_VarDimVal50Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal50Column), Value, dt740_355.F55_VarDimVal50Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal50(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal50Column), dt740_355.F55_VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod53 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod53Column), dt740_355.F55_VarDimCod53Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod53Column), Value, dt740_355.F55_VarDimCod53Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal53 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal53Column), dt740_355.F55_VarDimVal53Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal53Column), Value, dt740_355.F55_VarDimVal53Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal53(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal53Column), dt740_355.F55_VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod55 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod55Column), dt740_355.F55_VarDimCod55Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod55Column), Value, dt740_355.F55_VarDimCod55Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal55 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal55Column), dt740_355.F55_VarDimVal55Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal55Column), Value, dt740_355.F55_VarDimVal55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal55(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal55Column), dt740_355.F55_VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with every code column, the cell is found through its column object, so this property
        ''' depends on dt740_355 exposing F55_VarDimCod56Column for the table this row belongs to.
        ''' </summary>
        Public Property F55_VarDimCod56 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod56Column), dt740_355.F55_VarDimCod56Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dt740_355.F55_VarDimCod56Column), Value, dt740_355.F55_VarDimCod56Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal56 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal56Column), dt740_355.F55_VarDimVal56Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(dt740_355.F55_VarDimVal56Column), Value, dt740_355.F55_VarDimVal56Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal56(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_355.F55_VarDimVal56Column), dt740_355.F55_VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F55_VarDimCod57 As String
            Get
                Return Me.GetFieldString(Me(dt740_355.F55_VarDimCod57Column), dt740_355.F55_VarDimCod57Column.ColumnName)
            End Get
            Set(Value As String)
                ' Like every setter here, this one routes through SetField, so any change tracking
                ' or validation that SetField applies covers this column as well.
                Me.SetField(Me(dt740_355.F55_VarDimCod57Column), Value, dt740_355.F55_VarDimCod57Column.ColumnName)
            End Set
        End Property
    End Class

End Class

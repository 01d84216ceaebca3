' Extends the typed data set with a row class whose properties read and write string code columns
' and long value columns, numbered from 17 to 47 but not consecutively. Each getter fetches the
' current cell from the row by the column object exposed on Me.dt740_355 and passes it, with that
' column's name, to a DataRowBase helper: GetFieldString for codes, GetFieldlong for values. Each
' setter hands the current cell, the new value and the column name to SetField. Every long column
' also has a read-only overload taking bolNegative, which is forwarded as GetFieldlong's third
' argument, while the plain getter forwards False. The row keeps no state of its own, so the
' properties can be called in any order.
Partial Public Class ds740_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The column object is looked up on Me.dt740_355 on every get and set rather than held in
        ''' a field, so the row always uses whatever column that table reference exposes at the
        ''' moment of the call.
        ''' </summary>
        Public Property F31_VarAumVal17() As Long
            Get
                ' Passing False makes this getter return the same as F31_VarAumVal17(False); every
                ' plain Val getter in the class hard-codes the same False, so changing the default
                ' means changing each of them to keep them consistent.
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal17Column), Me.dt740_355.F31_VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell read before the write, so SetField receives the
                ' old content, the new Value and the column name together; because Value is a
                ' Long, nothing outside the Long range can reach the column through this property.
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal17Column), Value, Me.dt740_355.F31_VarAumVal17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this read-only property share its name with the one above because its
        ''' parameter list differs; callers select it by writing F31_VarAumVal17(True), and since it
        ''' has no setter, writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed straight through as the third argument and is not
                ' inspected here, so whatever it changes about the returned Long is decided
                ' entirely inside GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal17Column), Me.dt740_355.F31_VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code column; unlike the long columns it has only one form, because GetFieldString
        ''' is called with just the cell and the column name and takes no flag.
        ''' </summary>
        Public Property F31_VarAumCod18() As String
            Get
                ' Any handling of an empty or null cell for this code belongs to GetFieldString,
                ' since the cell is passed to it exactly as the row indexer returns it.
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod18Column), Me.dt740_355.F31_VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField name is used for both String and Long values, with the column
                ' name always as the last argument, so a setter that passes the wrong column
                ' object or name writes to a different cell without any error here.
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod18Column), Value, Me.dt740_355.F31_VarAumCod18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 18 follows the same three-part pattern as 17: a read/write Long property,
        ''' plus the read-only overload below.
        ''' </summary>
        Public Property F31_VarAumVal18() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal18Column), Me.dt740_355.F31_VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal18Column), Value, Me.dt740_355.F31_VarAumVal18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal18Column), Me.dt740_355.F31_VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffix jumps from 18 to 29 here; each number maps to its own pair of columns on
        ''' Me.dt740_355, so adding a slot means adding a Cod property, a Val property and its
        ''' bolNegative overload, all naming matching columns.
        ''' </summary>
        Public Property F31_VarAumCod29() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod29Column), Me.dt740_355.F31_VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod29Column), Value, Me.dt740_355.F31_VarAumCod29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter is the only way this class writes value 29; the overload below reads the same
        ''' column and adds no separate storage.
        ''' </summary>
        Public Property F31_VarAumVal29() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal29Column), Me.dt740_355.F31_VarAumVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal29Column), Value, Me.dt740_355.F31_VarAumVal29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal29Column), Me.dt740_355.F31_VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 30 and value 30 are separate columns that are read and written independently;
        ''' nothing here keeps a code and its value in step, so a caller setting one must set the
        ''' other itself if both are meant to change.
        ''' </summary>
        Public Property F31_VarAumCod30() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod30Column), Me.dt740_355.F31_VarAumCod30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod30Column), Value, Me.dt740_355.F31_VarAumCod30Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal30() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal30Column), Me.dt740_355.F31_VarAumVal30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal30Column), Value, Me.dt740_355.F31_VarAumVal30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal30Column), Me.dt740_355.F31_VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixes continue at 33, 34 and 35 with no 31 or 32; each accessor still names its
        ''' column both as the indexer key and as ColumnName, and the two must refer to the same
        ''' column.
        ''' </summary>
        Public Property F31_VarAumCod33() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod33Column), Me.dt740_355.F31_VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod33Column), Value, Me.dt740_355.F31_VarAumCod33Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal33() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal33Column), Me.dt740_355.F31_VarAumVal33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal33Column), Value, Me.dt740_355.F31_VarAumVal33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every bolNegative overload in this class, this one repeats the plain getter's call
        ''' exactly, except that the caller's flag replaces False.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal33Column), Me.dt740_355.F31_VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod34() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod34Column), Me.dt740_355.F31_VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod34Column), Value, Me.dt740_355.F31_VarAumCod34Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal34() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal34Column), Me.dt740_355.F31_VarAumVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal34Column), Value, Me.dt740_355.F31_VarAumVal34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal34Column), Me.dt740_355.F31_VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for slot 35 keep the same shape; copying a pair for a new slot means replacing
        ''' the suffix in all four places within each property body, or a getter and its setter will
        ''' disagree about the column.
        ''' </summary>
        Public Property F31_VarAumCod35() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod35Column), Me.dt740_355.F31_VarAumCod35Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod35Column), Value, Me.dt740_355.F31_VarAumCod35Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal35() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal35Column), Me.dt740_355.F31_VarAumVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal35Column), Value, Me.dt740_355.F31_VarAumVal35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal35Column), Me.dt740_355.F31_VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbering skips from 35 to 39, then to 41 and 43; every gap is a column that simply
        ''' has no accessor in this class.
        ''' </summary>
        Public Property F31_VarAumCod39() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod39Column), Me.dt740_355.F31_VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod39Column), Value, Me.dt740_355.F31_VarAumCod39Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal39() As Long
            Get
                ' For example, a row whose value 39 cell the helper reads as 250 returns 250 from
                ' both F31_VarAumVal39 and F31_VarAumVal39(False), because both calls reach
                ' GetfieldLong with identical arguments.
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal39Column), Me.dt740_355.F31_VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal39Column), Value, Me.dt740_355.F31_VarAumVal39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal39Column), Me.dt740_355.F31_VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 41 has no neighbour at 42; its code and value follow the same pattern as every
        ''' other slot.
        ''' </summary>
        Public Property F31_VarAumCod41() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod41Column), Me.dt740_355.F31_VarAumCod41Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod41Column), Value, Me.dt740_355.F31_VarAumCod41Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal41() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal41Column), Me.dt740_355.F31_VarAumVal41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal41Column), Value, Me.dt740_355.F31_VarAumVal41Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal41Column), Me.dt740_355.F31_VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slots 43 through 47 run consecutively, so this is the start of the only unbroken stretch
        ''' in the class.
        ''' </summary>
        Public Property F31_VarAumCod43() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod43Column), Me.dt740_355.F31_VarAumCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod43Column), Value, Me.dt740_355.F31_VarAumCod43Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal43() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal43Column), Me.dt740_355.F31_VarAumVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal43Column), Value, Me.dt740_355.F31_VarAumVal43Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal43Column), Me.dt740_355.F31_VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 44 is read and written as a plain String; no length or format check happens in this
        ''' property before SetField is called.
        ''' </summary>
        Public Property F31_VarAumCod44() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod44Column), Me.dt740_355.F31_VarAumCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod44Column), Value, Me.dt740_355.F31_VarAumCod44Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal44() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal44Column), Me.dt740_355.F31_VarAumVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal44Column), Value, Me.dt740_355.F31_VarAumVal44Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal44Column), Me.dt740_355.F31_VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 45 mirrors slot 44; nothing else in the class depends on the order in which these
        ''' properties are declared.
        ''' </summary>
        Public Property F31_VarAumCod45() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod45Column), Me.dt740_355.F31_VarAumCod45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod45Column), Value, Me.dt740_355.F31_VarAumCod45Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal45() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal45Column), Me.dt740_355.F31_VarAumVal45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal45Column), Value, Me.dt740_355.F31_VarAumVal45Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal45Column), Me.dt740_355.F31_VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 46 continues the run through to 47.
        ''' </summary>
        Public Property F31_VarAumCod46() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod46Column), Me.dt740_355.F31_VarAumCod46Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod46Column), Value, Me.dt740_355.F31_VarAumCod46Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal46() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal46Column), Me.dt740_355.F31_VarAumVal46Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal46Column), Value, Me.dt740_355.F31_VarAumVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal46Column), Me.dt740_355.F31_VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 47 is the last code accessor in the row class; the value property and overload that
        ''' follow close out the class.
        ''' </summary>
        Public Property F31_VarAumCod47() As String
            Get
                Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod47Column), Me.dt740_355.F31_VarAumCod47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_355.F31_VarAumCod47Column), Value, Me.dt740_355.F31_VarAumCod47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both the getter and the setter of value 47 go through Me.dt740_355, so the row's link to
        ''' its table has to be in place before this property is used.
        ''' </summary>
        Public Property F31_VarAumVal47() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal47Column), Me.dt740_355.F31_VarAumVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_355.F31_VarAumVal47Column), Value, Me.dt740_355.F31_VarAumVal47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last bolNegative overload in the class; every Val slot from 17 to 47 has
        ''' one, while no Cod slot does.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter of value 47 except for the flag, so the two forms
                ' return the same result whenever bolNegative is False.
                Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal47Column), Me.dt740_355.F31_VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

Partial Public Class ds740_044
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_044Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Code and value columns come in pairs sharing a numeric suffix. The suffixes are not
        ''' consecutive, so each new pair needs its own VarDimCodNN and VarDimValNN columns in the
        ''' table and its own accessors.
        ''' </summary>
        Public Property VarDimCod31() As String
            Get
                ' The cell and the column name handed to the base helper must name the same
                ' column; keep them in step when copying this pattern to another pair.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod31Column), Me.dt740_044.VarDimCod31Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value reaches SetField exactly as the caller passed it: nothing here trims it,
                ' checks its length or maps an empty string, so any such rule for the code column
                ' lives in SetField or in the column itself.
                SetField(Me(Me.dt740_044.VarDimCod31Column), Value, Me.dt740_044.VarDimCod31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter passes False, so it returns the same as VarDimVal31(False); callers wanting
        ''' the other reading must use the overload.
        ''' </summary>
        Public Property VarDimVal31() As Long
            Get
                ' If the cell holds 1500, this getter and VarDimVal31(False) hand the same cell,
                ' the same name and the same flag to GetFieldlong, so they return the same Long by
                ' construction.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal31Column), Me.dt740_044.VarDimVal31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so the sign choice exists only when reading.
                SetField(Me(Me.dt740_044.VarDimVal31Column), Value, Me.dt740_044.VarDimVal31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads the property above by its parameter. Being ReadOnly, it cannot be assigned, so
        ''' all writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the parameterless getter; only the flag passed to GetFieldlong
                ' differs.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal31Column), Me.dt740_044.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 34 follows the same two-property pattern as 31: a String code accessor here and a
        ''' Long value accessor below, each bound to its own column.
        ''' </summary>
        Public Property VarDimCod34() As String
            Get
                ' The cell is read afresh on each call; no copy is kept in the row object, so a
                ' change made through the setter or directly on the column shows up on the next
                ' read.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod34Column), Me.dt740_044.VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the code leaves VarDimVal34 untouched, so a caller filling slot 34 makes
                ' two assignments, and a row can hold a code with a zero or unset amount, or the
                ' reverse.
                SetField(Me(Me.dt740_044.VarDimCod34Column), Value, Me.dt740_044.VarDimCod34Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between this property and the Boolean overload by argument list:
        ''' VarDimVal34 and VarDimVal34() resolve here, while VarDimVal34(True) or
        ''' VarDimVal34(False) resolve to the read-only form.
        ''' </summary>
        Public Property VarDimVal34() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal34Column), Me.dt740_044.VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An Integer amount such as 250 widens to Long with no cast, while a Decimal or
                ' Double needs CLng or a similar conversion under Option Strict; CLng throws
                ' OverflowException for a value beyond the Long range, before SetField ever runs.
                SetField(Me(Me.dt740_044.VarDimVal34Column), Value, Me.dt740_044.VarDimVal34Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal34 with the caller's flag; the parameterless VarDimVal34
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is a required parameter, so a caller cannot leave it out and fall back
                ' to False; omitting it selects the parameterless property above instead.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal34Column), Me.dt740_044.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In this file, slot 35 has only a value property and its flag overload, with no
        ''' VarDimCod35 accessor beside it, so assigning it writes only the VarDimVal35 column.
        ''' </summary>
        Public Property VarDimVal35() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal35Column), Me.dt740_044.VarDimVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No sign or range check sits in this setter; any Long, negative or zero included,
                ' goes straight to SetField.
                SetField(Me(Me.dt740_044.VarDimVal35Column), Value, Me.dt740_044.VarDimVal35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal35(ByVal bolNegative As Boolean) As Long
            Get
                ' Both readings of slot 35 use the same cell, so VarDimVal35(True) and
                ' VarDimVal35(False) can differ only through what GetFieldlong does with the flag.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal35Column), Me.dt740_044.VarDimVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod36() As String
            Get
                ' Me.dt740_044 reaches the same member that the other row part uses without the Me
                ' qualifier; the qualifier changes nothing about which table or column is read.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod36Column), Me.dt740_044.VarDimCod36Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Only the VarDimCod36 column is written; VarDimVal36 keeps whatever it held
                ' before.
                SetField(Me(Me.dt740_044.VarDimCod36Column), Value, Me.dt740_044.VarDimCod36Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal36() As Long
            Get
                ' Because the flag is fixed here, code that binds to this property by name, rather
                ' than calling the overload, always gets the False reading.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal36Column), Me.dt740_044.VarDimVal36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' After this assignment, both VarDimVal36 and VarDimVal36(flag) read the new cell
                ' content on their next call, since neither getter caches a value.
                SetField(Me(Me.dt740_044.VarDimVal36Column), Value, Me.dt740_044.VarDimVal36Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal36 with the caller's flag; the parameterless VarDimVal36
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload has no setter, so an expression such as VarDimVal36(True) = 10 does
                ' not compile; the write must be VarDimVal36 = 10.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal36Column), Me.dt740_044.VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod37() As String
            Get
                ' A string code and its amount are stored as separate typed columns, so reading
                ' VarDimCod37 never converts or looks at VarDimVal37.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod37Column), Me.dt740_044.VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod37Column), Value, Me.dt740_044.VarDimCod37Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal37() As Long
            Get
                ' GetFieldlong gets the cell content itself, not the column, so it sees one value
                ' at one moment; what it returns for DBNull is decided inside that helper.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal37Column), Me.dt740_044.VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the cell first, then the value, then the name; swapping the
                ' cell for another column's cell would write slot 37's amount into that other
                ' column.
                SetField(Me(Me.dt740_044.VarDimVal37Column), Value, Me.dt740_044.VarDimVal37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal37 with the caller's flag; the parameterless VarDimVal37
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                ' VarDimVal37(False) is the same call the parameterless getter makes, so code may
                ' use either one; only True selects a different reading.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal37Column), Me.dt740_044.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod38() As String
            Get
                ' The String returned is whatever GetFieldString produces for this cell; this
                ' getter adds no trimming or padding of its own.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod38Column), Me.dt740_044.VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Strings are passed ByVal and are immutable, so changing the caller's variable
                ' after the assignment does not alter the stored code.
                SetField(Me(Me.dt740_044.VarDimCod38Column), Value, Me.dt740_044.VarDimCod38Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal38() As Long
            Get
                ' This getter and VarDimVal38(False) share one code path into GetFieldlong; keep
                ' the False here if the two are meant to stay interchangeable.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal38Column), Me.dt740_044.VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long argument fixes which SetField overload runs; changing this property's
                ' type to Integer or Decimal would pick a different overload.
                SetField(Me(Me.dt740_044.VarDimVal38Column), Value, Me.dt740_044.VarDimVal38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal38 with the caller's flag; the parameterless VarDimVal38
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads the same VarDimVal38 column as the parameterless getter, so
                ' the two readings never drift apart in storage, only in how the flag is applied.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal38Column), Me.dt740_044.VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod41() As String
            Get
                ' The suffixes jump from 38 to 41 in this file, so code that loops over slot
                ' numbers cannot assume that each number in between has a property here.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod41Column), Me.dt740_044.VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes only VarDimCod41; pairing this code with VarDimVal41 is up to
                ' the caller.
                SetField(Me(Me.dt740_044.VarDimCod41Column), Value, Me.dt740_044.VarDimCod41Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal41() As Long
            Get
                ' The False flag gives the default reading; use VarDimVal41(True) where the other
                ' reading is wanted.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal41Column), Me.dt740_044.VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A value of 0 is stored like any other Long; nothing here treats zero as clearing
                ' the slot.
                SetField(Me(Me.dt740_044.VarDimVal41Column), Value, Me.dt740_044.VarDimVal41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal41 with the caller's flag; the parameterless VarDimVal41
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal41Column), Me.dt740_044.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod42() As String
            Get
                ' Code columns have no Boolean overload, so VarDimCod42 has a single read form and
                ' the same property handles both reading and writing.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod42Column), Me.dt740_044.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod42Column), Value, Me.dt740_044.VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal42() As Long
            Get
                ' The getter returns a Long, so callers comparing amounts get exact integer
                ' results with no rounding from this layer.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal42Column), Me.dt740_044.VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing the amount leaves VarDimCod42 as it was.
                SetField(Me(Me.dt740_044.VarDimVal42Column), Value, Me.dt740_044.VarDimVal42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal42 with the caller's flag; the parameterless VarDimVal42
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged; this property adds no logic of its own
                ' around it.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal42Column), Me.dt740_044.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod43() As String
            Get
                ' The same column object supplies both the cell and the name, so renaming the
                ' column in the table leaves this getter correct with no edit.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod43Column), Me.dt740_044.VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod43Column), Value, Me.dt740_044.VarDimCod43Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal43() As Long
            Get
                ' The parameterless reading of slot 43; it returns whatever GetFieldlong makes of
                ' the cell with False.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal43Column), Me.dt740_044.VarDimVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An amount of -1 is accepted and stored as given; the sign choice exists only on
                ' the read side.
                SetField(Me(Me.dt740_044.VarDimVal43Column), Value, Me.dt740_044.VarDimVal43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal43 with the caller's flag; the parameterless VarDimVal43
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal43Column), Me.dt740_044.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod44() As String
            Get
                ' The cell and the ColumnName come from VarDimCod44Column; a copied line that
                ' still named a neighbouring column would read the wrong code without any error.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod44Column), Me.dt740_044.VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod44Column), Value, Me.dt740_044.VarDimCod44Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal44() As Long
            Get
                ' For slot 44, this property and VarDimVal44(False) are interchangeable; only True
                ' differs.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal44Column), Me.dt740_044.VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_044.VarDimVal44Column), Value, Me.dt740_044.VarDimVal44Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal44 with the caller's flag; the parameterless VarDimVal44
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column as VarDimVal44, read with the caller's flag.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal44Column), Me.dt740_044.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod45() As String
            Get
                ' The code for slot 45 is read independently of its value; an empty code does not
                ' stop VarDimVal45 from returning an amount.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod45Column), Me.dt740_044.VarDimCod45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod45Column), Value, Me.dt740_044.VarDimCod45Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal45() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal45Column), Me.dt740_044.VarDimVal45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assignment goes through the cell expression Me(column), so whatever SetField
                ' does to the value is applied to the row's own column.
                SetField(Me(Me.dt740_044.VarDimVal45Column), Value, Me.dt740_044.VarDimVal45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal45 with the caller's flag; the parameterless VarDimVal45
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal45Column), Me.dt740_044.VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 46, like slot 35, has only a value property and its flag overload in this file,
        ''' with no VarDimCod46 accessor next to it.
        ''' </summary>
        Public Property VarDimVal46() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal46Column), Me.dt740_044.VarDimVal46Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This writes only the VarDimVal46 column; no code column changes with it.
                SetField(Me(Me.dt740_044.VarDimVal46Column), Value, Me.dt740_044.VarDimVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading slot 46 with True or False uses one cell; any difference comes from
                ' GetFieldlong alone.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal46Column), Me.dt740_044.VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod47() As String
            Get
                ' The suffixes jump from 47 to 49, so slot 48 has no accessors here.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod47Column), Me.dt740_044.VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod47Column), Value, Me.dt740_044.VarDimCod47Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal47() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal47Column), Me.dt740_044.VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField without range checks; values near Long.MaxValue
                ' pass through unchanged.
                SetField(Me(Me.dt740_044.VarDimVal47Column), Value, Me.dt740_044.VarDimVal47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal47 with the caller's flag; the parameterless VarDimVal47
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                ' VarDimVal47(False) gives the same result as VarDimVal47.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal47Column), Me.dt740_044.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod49() As String
            Get
                ' Reads the code column for slot 49 through GetFieldString, which takes no sign
                ' flag.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod49Column), Me.dt740_044.VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod49Column), Value, Me.dt740_044.VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal49() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal49Column), Me.dt740_044.VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter for slot 49 leaves VarDimCod49 untouched.
                SetField(Me(Me.dt740_044.VarDimVal49Column), Value, Me.dt740_044.VarDimVal49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal49 with the caller's flag; the parameterless VarDimVal49
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal49Column), Me.dt740_044.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod50() As String
            Get
                ' The code for slot 50 uses the same accessor shape as the other code columns: one
                ' property, both read and write.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod50Column), Me.dt740_044.VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod50Column), Value, Me.dt740_044.VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal50() As Long
            Get
                ' The parameterless getter fixes the flag at False; the overload below is the only
                ' way to read slot 50 with True.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal50Column), Me.dt740_044.VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_044.VarDimVal50Column), Value, Me.dt740_044.VarDimVal50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal50 with the caller's flag; the parameterless VarDimVal50
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                ' Both properties named VarDimVal50 read one column; only the flag passed to
                ' GetFieldlong separates them.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal50Column), Me.dt740_044.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod53() As String
            Get
                ' Slot 53 is the highest-numbered pair in this file, and the numbers jump from 50
                ' to 53.
                Return GetFieldString(Me(Me.dt740_044.VarDimCod53Column), Me.dt740_044.VarDimCod53Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_044.VarDimCod53Column), Value, Me.dt740_044.VarDimCod53Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal53() As Long
            Get
                ' This returns the False reading of slot 53, the same as VarDimVal53(False).
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal53Column), Me.dt740_044.VarDimVal53Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning slot 53's amount writes only its own column, leaving VarDimCod53
                ' unchanged.
                SetField(Me(Me.dt740_044.VarDimVal53Column), Value, Me.dt740_044.VarDimVal53Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only reading of VarDimVal53 with the caller's flag; the parameterless VarDimVal53
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                ' VarDimVal53(True) and VarDimVal53(False) read the same cell; only GetFieldlong's
                ' handling of the flag can make them differ.
                Return GetFieldlong(Me(Me.dt740_044.VarDimVal53Column), Me.dt740_044.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class

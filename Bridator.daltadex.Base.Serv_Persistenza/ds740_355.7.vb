' Exposes one row type of the ds740_355 dataset as typed properties: eleven String code columns,
' each paired with a Long value column of the same numeric suffix, then four Long columns with no
' code partner. Each getter reads the row's cell for a column object taken from dt740_355 and
' converts it through GetFieldString or GetFieldlong from the base row class. Each setter hands
' the current cell, the new value and the column name to SetField. Every Long column also has a
' read-only overload whose Boolean goes to GetFieldlong, and builds without Debug rename
' StrongTypingException messages per column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_355
    Inherits DataSetBase

  Partial Public Class _740_355Row
    Inherits DataRowBase



    ''' <summary>
    ''' String accessor for a code column. The same get/set shape repeats for every code column
    ''' below, so a change to the error handling here has to be copied to each of them to keep reads
    ''' uniform across columns.
    ''' </summary>
    Public Property F31_VarAumCod53 As String
        Get
#If Not Debug Then
        ' This Try and its two handlers are compiled only when the Debug constant is not defined.
        ' In a Debug build the getter is the bare Return line, so whatever GetFieldString throws
        ' reaches the caller unchanged.
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' Me(column) reads this row's current cell for the column, and the column's name
            ' travels alongside it. How an empty or null cell becomes a String is decided entirely
            ' inside GetFieldString, not here.
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod53Column), dt740_355.F31_VarAumCod53Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            ' Only a StrongTypingException is translated. The replacement keeps the same exception
            ' type but its message embeds ColumnName, so a failure on F31_VarAumCod53Column tells
            ' the caller which field was empty instead of showing the helper's own text.
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod53Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            ' Any other exception is rethrown with a bare Throw, which keeps its original type and
            ' stack trace, so only the StrongTypingException case changes what the caller sees.
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            ' The setter body is this single call, so whatever happens on write happens inside
            ' SetField. It receives the cell's current value first, then the new value and the
            ' column name.
            SetField(Me(Me.dt740_355.F31_VarAumCod53Column), value, Me.dt740_355.F31_VarAumCod53Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Overloads is required because a read-only property with the same name and a Boolean
    ''' parameter follows. This parameterless form is the only one of the two that can be assigned.
    ''' </summary>
    Public Overloads Property F31_VarAumVal53 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' Passing a literal False makes this getter equivalent to F31_VarAumVal53(False): both
            ' reach GetFieldlong with identical arguments and return the same Long.
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal53Column), dt740_355.F31_VarAumVal53Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            ' Because the replacement exception has the same type, a caller that catches
            ' StrongTypingException works the same in Debug and release builds; only the message
            ' differs.
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal53Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            ' Writes take no Boolean flag. The same Long reaches SetField whatever flag later
            ' readers use, so the flag only affects how the stored value is read back.
            SetField(Me(Me.dt740_355.F31_VarAumVal53Column), value, Me.dt740_355.F31_VarAumVal53Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only companion that forwards the caller's bolNegative to GetFieldlong; any effect the
    ''' flag has on the returned Long is applied there, not in this property.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal53(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' The flag is passed through unmodified as the third argument, which is the sole
            ' difference from the read/write property's getter above.
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal53Column), dt740_355.F31_VarAumVal53Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            ' Same translation as the parameterless getter, so both overloads report an empty cell
            ' with an identical message naming F31_VarAumVal53Column.
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal53Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column of the 54 pair. Nothing in this class links its value to F31_VarAumVal54; each
    ''' column is read and written independently through its own cell.
    ''' </summary>
    Public Property F31_VarAumCod54 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod54Column), dt740_355.F31_VarAumCod54Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            ' The column name in the message is read from the column object when the failure
            ' happens, so renaming the column in its table changes this text without touching the
            ' property.
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod54Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing passes Nothing straight on to SetField; whether that ends up as a
            ' null cell or an empty string is decided there.
            SetField(Me(Me.dt740_355.F31_VarAumCod54Column), value, Me.dt740_355.F31_VarAumCod54Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column paired with F31_VarAumCod54. As with every parameterless value property, the
    ''' flag sent to GetFieldlong is fixed at False.
    ''' </summary>
    Public Overloads Property F31_VarAumVal54 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' For example, reading F31_VarAumVal54 runs GetFieldlong(cell, name, False), exactly
            ' what F31_VarAumVal54(False) runs below.
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal54Column), dt740_355.F31_VarAumVal54Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal54Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal54Column), value, Me.dt740_355.F31_VarAumVal54Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for the 54 value. Like every read-only overload here it has no setter, so
    ''' an assignment such as F31_VarAumVal54(True) = 5 does not compile.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal54(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal54Column), dt740_355.F31_VarAumVal54Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal54Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 56, read and written like the earlier code columns: release builds
    ''' translate StrongTypingException, Debug builds let it pass as thrown.
    ''' </summary>
    Public Property F31_VarAumCod56 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod56Column), dt740_355.F31_VarAumCod56Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod56Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod56Column), value, Me.dt740_355.F31_VarAumCod56Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Each value column declares two properties with this name. Visual Basic resolves
    ''' F31_VarAumVal56 without arguments to this one and F31_VarAumVal56(flag) to the read-only
    ''' overload that follows.
    ''' </summary>
    Public Overloads Property F31_VarAumVal56 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal56Column), dt740_355.F31_VarAumVal56Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal56Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            ' The value is typed Long on the way in, so callers holding Integer values are widened
            ' implicitly before SetField sees them.
            SetField(Me(Me.dt740_355.F31_VarAumVal56Column), value, Me.dt740_355.F31_VarAumVal56Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for the 56 value; a call with True reaches GetFieldlong with True as its
    ''' third argument, nothing else differs.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal56(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal56Column), dt740_355.F31_VarAumVal56Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal56Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 57; same accessor shape, same reliance on the dt740_355 member for
    ''' its column object.
    ''' </summary>
    Public Property F31_VarAumCod57 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' If dt740_355 were Nothing this line would fail before GetFieldString is called, and
            ' in a release build that NullReferenceException takes the bare Throw path, not the
            ' renaming one.
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod57Column), dt740_355.F31_VarAumCod57Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod57Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod57Column), value, Me.dt740_355.F31_VarAumCod57Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 57; its getter and setter use the same column object, so what the
    ''' setter stores is what the getter reads.
    ''' </summary>
    Public Overloads Property F31_VarAumVal57 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal57Column), dt740_355.F31_VarAumVal57Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal57Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal57Column), value, Me.dt740_355.F31_VarAumVal57Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for the 57 value, forwarding bolNegative unchanged.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal57(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal57Column), dt740_355.F31_VarAumVal57Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal57Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 58, read through GetFieldString and written through SetField like
    ''' the others.
    ''' </summary>
    Public Property F31_VarAumCod58 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod58Column), dt740_355.F31_VarAumCod58Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            ' Message text for the 58 code column; the catch is keyed on exception type only, so
            ' any StrongTypingException thrown during the read is relabelled with this column's
            ' name.
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod58Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod58Column), value, Me.dt740_355.F31_VarAumCod58Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 58; parameterless, so it reads with the flag fixed at False and can
    ''' be assigned.
    ''' </summary>
    Public Overloads Property F31_VarAumVal58 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal58Column), dt740_355.F31_VarAumVal58Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal58Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal58Column), value, Me.dt740_355.F31_VarAumVal58Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for the 58 value; the Try exists only in non-Debug builds, as for every
    ''' getter in this class.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal58(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal58Column), dt740_355.F31_VarAumVal58Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal58Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 59.
    ''' </summary>
    Public Property F31_VarAumCod59 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod59Column), dt740_355.F31_VarAumCod59Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod59Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod59Column), value, Me.dt740_355.F31_VarAumCod59Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 59, stored as Long.
    ''' </summary>
    Public Overloads Property F31_VarAumVal59 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal59Column), dt740_355.F31_VarAumVal59Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal59Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal59Column), value, Me.dt740_355.F31_VarAumVal59Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for the 59 value; with False it returns the same result as the
    ''' parameterless F31_VarAumVal59.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal59(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal59Column), dt740_355.F31_VarAumVal59Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal59Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 62; same pattern as the code columns before it.
    ''' </summary>
    Public Property F31_VarAumCod62 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod62Column), dt740_355.F31_VarAumCod62Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod62Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod62Column), value, Me.dt740_355.F31_VarAumCod62Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 62; the setter and both getters all address F31_VarAumVal62Column.
    ''' </summary>
    Public Overloads Property F31_VarAumVal62 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal62Column), dt740_355.F31_VarAumVal62Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal62Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal62Column), value, Me.dt740_355.F31_VarAumVal62Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for the 62 value.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal62(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal62Column), dt740_355.F31_VarAumVal62Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal62Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 63.
    ''' </summary>
    Public Property F31_VarAumCod63 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod63Column), dt740_355.F31_VarAumCod63Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod63Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod63Column), value, Me.dt740_355.F31_VarAumCod63Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 63; reads pass False to GetFieldlong.
    ''' </summary>
    Public Overloads Property F31_VarAumVal63 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal63Column), dt740_355.F31_VarAumVal63Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal63Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal63Column), value, Me.dt740_355.F31_VarAumVal63Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for the 63 value.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal63(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal63Column), dt740_355.F31_VarAumVal63Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal63Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 66.
    ''' </summary>
    Public Property F31_VarAumCod66 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod66Column), dt740_355.F31_VarAumCod66Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod66Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod66Column), value, Me.dt740_355.F31_VarAumCod66Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 66.
    ''' </summary>
    Public Overloads Property F31_VarAumVal66 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal66Column), dt740_355.F31_VarAumVal66Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal66Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal66Column), value, Me.dt740_355.F31_VarAumVal66Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for the 66 value, forwarding bolNegative to GetFieldlong.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal66(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal66Column), dt740_355.F31_VarAumVal66Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal66Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 68.
    ''' </summary>
    Public Property F31_VarAumCod68 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod68Column), dt740_355.F31_VarAumCod68Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod68Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod68Column), value, Me.dt740_355.F31_VarAumCod68Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 68.
    ''' </summary>
    Public Overloads Property F31_VarAumVal68 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal68Column), dt740_355.F31_VarAumVal68Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal68Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal68Column), value, Me.dt740_355.F31_VarAumVal68Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for the 68 value.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal68(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal68Column), dt740_355.F31_VarAumVal68Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal68Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Code column with suffix 99, the last of the eleven code/value pairs in this class.
    ''' </summary>
    Public Property F31_VarAumCod99 As String
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldString(Me(Me.dt740_355.F31_VarAumCod99Column), dt740_355.F31_VarAumCod99Column.ColumnName)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumCod99Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt740_355.F31_VarAumCod99Column), value, Me.dt740_355.F31_VarAumCod99Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Value column for suffix 99, paired with F31_VarAumCod99.
    ''' </summary>
    Public Overloads Property F31_VarAumVal99 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal99Column), dt740_355.F31_VarAumVal99Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal99Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_VarAumVal99Column), value, Me.dt740_355.F31_VarAumVal99Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for the 99 value.
    ''' </summary>
    Public Overloads ReadOnly Property F31_VarAumVal99(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_VarAumVal99Column), dt740_355.F31_VarAumVal99Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_VarAumVal99Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Long column with no matching code property. Nothing in this class derives it from the
    ''' F31_VarAumVal columns; it returns whatever its own cell holds.
    ''' </summary>
    Public Overloads Property F31_AltreVarAumTOT As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            ' Same call shape as the paired value columns: raw cell, column name, and the flag
            ' fixed at False.
            Return GetFieldlong(Me(Me.dt740_355.F31_AltreVarAumTOTColumn), dt740_355.F31_AltreVarAumTOTColumn.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_AltreVarAumTOTColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F31_AltreVarAumTOTColumn), value, Me.dt740_355.F31_AltreVarAumTOTColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for F31_AltreVarAumTOT; with False it matches the parameterless property.
    ''' </summary>
    Public Overloads ReadOnly Property F31_AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F31_AltreVarAumTOTColumn), dt740_355.F31_AltreVarAumTOTColumn.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F31_AltreVarAumTOTColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Stand-alone Long column; like F31_AltreVarAumTOT it is stored in its own cell and not
    ''' computed from any other property here.
    ''' </summary>
    Public Overloads Property F32_VarAumTOT As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F32_VarAumTOTColumn), dt740_355.F32_VarAumTOTColumn.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F32_VarAumTOTColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F32_VarAumTOTColumn), value, Me.dt740_355.F32_VarAumTOTColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for F32_VarAumTOT, forwarding bolNegative to GetFieldlong.
    ''' </summary>
    Public Overloads ReadOnly Property F32_VarAumTOT(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F32_VarAumTOTColumn), dt740_355.F32_VarAumTOTColumn.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F32_VarAumTOTColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Long column read and written on its own; this class sets no relation between it and
    ''' F34_PlusvDim below, each using its own column object.
    ''' </summary>
    Public Overloads Property F34_PlusvDim_c1 As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F34_PlusvDim_c1Column), dt740_355.F34_PlusvDim_c1Column.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F34_PlusvDim_c1Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F34_PlusvDim_c1Column), value, Me.dt740_355.F34_PlusvDim_c1Column.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Flag-taking reader for F34_PlusvDim_c1.
    ''' </summary>
    Public Overloads ReadOnly Property F34_PlusvDim_c1(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F34_PlusvDim_c1Column), dt740_355.F34_PlusvDim_c1Column.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F34_PlusvDim_c1Column.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property


    ''' <summary>
    ''' Last Long column of the row; same read, write and release-build error handling as the other
    ''' value properties.
    ''' </summary>
    Public Overloads Property F34_PlusvDim As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F34_PlusvDimColumn), dt740_355.F34_PlusvDimColumn.ColumnName, False)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F34_PlusvDimColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
        Set(ByVal value As Long)
            SetField(Me(Me.dt740_355.F34_PlusvDimColumn), value, Me.dt740_355.F34_PlusvDimColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only overload for F34_PlusvDim; as everywhere in this class, a StrongTypingException is
    ''' relabelled with the column name only in builds without the Debug constant.
    ''' </summary>
    Public Overloads ReadOnly Property F34_PlusvDim(ByVal bolNegative As Boolean) As Long
        Get
#If Not Debug Then
        Try  '<Risoluzione di NULL VALUE>
#End If
            Return GetFieldlong(Me(Me.dt740_355.F34_PlusvDimColumn), dt740_355.F34_PlusvDimColumn.ColumnName, bolNegative)
#If Not Debug Then
        Catch ex As System.Data.StrongTypingException  '<Risoluzione di NULL VALUE>
            Throw New System.Data.StrongTypingException("Il valore del campo '" & dt740_355.F34_PlusvDimColumn.ColumnName & "` è DBNULL su questa riga.")
        Catch  '<Risoluzione di NULL VALUE>
            Throw
        End Try
#End If
        End Get
    End Property

  End Class


End Class

' Gives the dtF24_014 row type inside dsTraVer_Dichiarazione one typed property per column, each
' turning a DataRow cell into a String, Short or Decimal and back. Each getter reads the cell as
' an Object and passes it with the column name to a DataRowBase helper (GetFieldString,
' GetFieldShort or GetFieldDec), which produces the typed result. The getter then stores the
' object back only when it no longer equals the cell. Each setter reads the cell, passes it with
' the new value to SetField, and then assigns the resulting object to the cell every time. Decimal
' columns also get a read-only overload taking bolNegative, which the plain getter always fixes at
' False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
  Inherits DataSetBase

#Region "*** DataTable ***"

#Region "dtF24_014"
  Partial Public Class _F24_014Row
    Inherits DataRowBase

    ''' <summary>
    ''' String column whose getter and setter set the pattern that every accessor below repeats,
    ''' changing only the column, the helper and the result type. A change to how cells are read or
    ''' written therefore has to be made in each accessor separately.
    ''' </summary>
    Public Property SalSemp09() As String
      Get
        ' The helper receives this Object and the column's name as a string, not the DataColumn
        ' itself. The typed result therefore depends only on what the cell held and on that name.
        Dim objValue As Object = Me.Item(dtF24_014.SalSemp09Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.SalSemp09Column.ColumnName)
        ' A getter writes the column only if the object no longer matches it. If GetFieldString
        ' changes its argument through a ByRef parameter, that changed object is what the row
        ' keeps. The write must stay after the helper call, or the helper's result is lost. A
        ' plain read writes nothing, so it does not throw on a column marked ReadOnly.
        If Not Object.Equals(Me.Item(dtF24_014.SalSemp09Column), objValue) Then Me.Item(dtF24_014.SalSemp09Column) = objValue
        ' The caller gets the helper's String result, not objValue, so the value returned and the
        ' object stored in the cell can differ in type. What comes back for a DBNull cell is
        ' decided entirely by GetFieldString.
        Return (strField)
      End Get
      Set(ByVal Value As String)
        ' The cell is read before SetField so the helper receives the existing object along with
        ' the new Value. Without this read, objValue would still be Nothing when SetField runs,
        ' because an Object local starts as Nothing.
        Dim objValue As Object = Me.Item(dtF24_014.SalSemp09Column)
        ' Which SetField overload runs is chosen at compile time from the static type of Value.
        ' The String, Short and Decimal setters share this one call shape but can reach different
        ' overloads.
        Me.SetField(objValue, Value, dtF24_014.SalSemp09Column.ColumnName)
        ' Unlike the getter, the setter assigns without comparing first. Every set is therefore a
        ' real assignment through the DataRow indexer and raises the table's column-change events,
        ' while a getter does so only when objValue has changed.
        Me.Item(dtF24_014.SalSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Short column read through GetFieldShort. Unlike the Decimal columns it has no bolNegative
    ''' overload, so callers always get the helper's plain conversion.
    ''' </summary>
    Public Property NumImmSemp09() As Short
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumImmSemp09Column)
        ' Short is a value type and cannot be Nothing, so this getter always returns a number. For
        ' a DBNull cell, the number returned is whatever GetFieldShort yields.
        Dim shtValue As Short = Me.GetFieldShort(objValue, dtF24_014.NumImmSemp09Column.ColumnName)
        ' Object.Equals compares boxed values by type and content. A boxed Short 5 equals another
        ' boxed Short 5, so the write is skipped, but it does not equal a boxed Integer 5, so a
        ' change of boxed type alone would trigger the write.
        If Not Object.Equals(Me.Item(dtF24_014.NumImmSemp09Column), objValue) Then Me.Item(dtF24_014.NumImmSemp09Column) = objValue
        Return (shtValue)
      End Get
      Set(ByVal Value As Short)
        Dim objValue As Object = Me.Item(dtF24_014.NumImmSemp09Column)
        Me.SetField(objValue, Value, dtF24_014.NumImmSemp09Column.ColumnName)
        Me.Item(dtF24_014.NumImmSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' String column with the same read, convert and conditional write-back steps as SalSemp09.
    ''' </summary>
    Public Property RateazSemp09() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.RateazSemp09Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.RateazSemp09Column.ColumnName)
        ' The cell is read again here instead of being compared with a saved copy, so the test is
        ' against what the row holds after the helper returns.
        If Not Object.Equals(Me.Item(dtF24_014.RateazSemp09Column), objValue) Then Me.Item(dtF24_014.RateazSemp09Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.RateazSemp09Column)
        Me.SetField(objValue, Value, dtF24_014.RateazSemp09Column.ColumnName)
        Me.Item(dtF24_014.RateazSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Kept as a String column. The getter returns only what GetFieldString produces and does no
    ''' numeric parsing of its own.
    ''' </summary>
    Public Property AnnoRifSemp09() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.AnnoRifSemp09Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.AnnoRifSemp09Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.AnnoRifSemp09Column), objValue) Then Me.Item(dtF24_014.AnnoRifSemp09Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.AnnoRifSemp09Column)
        Me.SetField(objValue, Value, dtF24_014.AnnoRifSemp09Column.ColumnName)
        Me.Item(dtF24_014.AnnoRifSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Decimal column whose parameterless getter passes bolNegative as False. Reading with True
    ''' needs the read-only overload below, which differs only in that argument.
    ''' </summary>
    Public Property DetrazSemp09() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp09Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DetrazSemp09Column.ColumnName, False)
        ' Decimal equality ignores scale: if objValue held 1.50 and the cell 1.5, Object.Equals
        ' returns True and nothing is written. Only a different amount, a different boxed type, or
        ' a mismatch between a value and Nothing or DBNull leads to the write.
        If Not Object.Equals(Me.Item(dtF24_014.DetrazSemp09Column), objValue) Then Me.Item(dtF24_014.DetrazSemp09Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp09Column)
        ' The current cell object and the Decimal Value go to SetField together. The object left
        ' in objValue afterwards is what the next line stores in the row.
        Me.SetField(objValue, Value, dtF24_014.DetrazSemp09Column.ColumnName)
        Me.Item(dtF24_014.DetrazSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards bolNegative unchanged to GetFieldDec. It has no setter,
    ''' so every write to this column goes through the parameterless property. Like the plain
    ''' getter, it assigns objValue back to the column only when it no longer matches the cell.
    ''' </summary>
    Public ReadOnly Property DetrazSemp09(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp09Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DetrazSemp09Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.DetrazSemp09Column), objValue) Then Me.Item(dtF24_014.DetrazSemp09Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' Same pair as DetrazSemp09: a settable parameterless property plus a read-only overload that
    ''' forwards the caller's bolNegative.
    ''' </summary>
    Public Property DebitoSemp09() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp09Column)
        ' The False passed here is the only thing separating this getter's result from the
        ' overload's when that overload is called with True.
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DebitoSemp09Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dtF24_014.DebitoSemp09Column), objValue) Then Me.Item(dtF24_014.DebitoSemp09Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp09Column)
        Me.SetField(objValue, Value, dtF24_014.DebitoSemp09Column.ColumnName)
        Me.Item(dtF24_014.DebitoSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Both properties share one name. VB picks this overload when an argument is supplied, as in
    ''' DebitoSemp09(True), and the settable one when none is.
    ''' </summary>
    Public ReadOnly Property DebitoSemp09(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp09Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DebitoSemp09Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.DebitoSemp09Column), objValue) Then Me.Item(dtF24_014.DebitoSemp09Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' Decimal column with the same three-part shape: a plain getter passing False, a setter
    ''' through SetField, and a bolNegative read-only overload.
    ''' </summary>
    Public Property CreditoSemp09() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp09Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.CreditoSemp09Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dtF24_014.CreditoSemp09Column), objValue) Then Me.Item(dtF24_014.CreditoSemp09Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp09Column)
        Me.SetField(objValue, Value, dtF24_014.CreditoSemp09Column.ColumnName)
        Me.Item(dtF24_014.CreditoSemp09Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Calling this with False gives the same result as the parameterless getter, since both pass
    ''' the same column and flag to GetFieldDec.
    ''' </summary>
    Public ReadOnly Property CreditoSemp09(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp09Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.CreditoSemp09Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.CreditoSemp09Column), objValue) Then Me.Item(dtF24_014.CreditoSemp09Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' The ...Semp10 accessors use the same steps as the ...Semp09 ones, and only the column
    ''' objects differ. A change to the handling of one group has to be repeated in the other.
    ''' </summary>
    Public Property SezioneSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.SezioneSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.SezioneSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.SezioneSemp10Column), objValue) Then Me.Item(dtF24_014.SezioneSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.SezioneSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.SezioneSemp10Column.ColumnName)
        Me.Item(dtF24_014.SezioneSemp10Column) = objValue
      End Set
    End Property
    Public Property TributoSemp10() As String
      Get
        ' Each getter names its column three times, and each setter names it three times too. All
        ' must refer to the same column, or the value is read from one cell and written back to
        ' another.
        Dim objValue As Object = Me.Item(dtF24_014.TributoSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.TributoSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.TributoSemp10Column), objValue) Then Me.Item(dtF24_014.TributoSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.TributoSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.TributoSemp10Column.ColumnName)
        Me.Item(dtF24_014.TributoSemp10Column) = objValue
      End Set
    End Property
    Public Property EnteSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.EnteSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.EnteSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.EnteSemp10Column), objValue) Then Me.Item(dtF24_014.EnteSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.EnteSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.EnteSemp10Column.ColumnName)
        Me.Item(dtF24_014.EnteSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' String column read and written like the other String accessors, with no special handling in
    ''' either direction.
    ''' </summary>
    Public Property RavvSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.RavvSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.RavvSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.RavvSemp10Column), objValue) Then Me.Item(dtF24_014.RavvSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.RavvSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.RavvSemp10Column.ColumnName)
        Me.Item(dtF24_014.RavvSemp10Column) = objValue
      End Set
    End Property
    Public Property ImmVarSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.ImmVarSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.ImmVarSemp10Column.ColumnName)
        ' The write-back happens only when the helper has left objValue differing from the cell.
        ' Two reads in a row with no change in between therefore leave the row untouched.
        If Not Object.Equals(Me.Item(dtF24_014.ImmVarSemp10Column), objValue) Then Me.Item(dtF24_014.ImmVarSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.ImmVarSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.ImmVarSemp10Column.ColumnName)
        Me.Item(dtF24_014.ImmVarSemp10Column) = objValue
      End Set
    End Property
    Public Property AccSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.AccSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.AccSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.AccSemp10Column), objValue) Then Me.Item(dtF24_014.AccSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.AccSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.AccSemp10Column.ColumnName)
        Me.Item(dtF24_014.AccSemp10Column) = objValue
      End Set
    End Property
    Public Property SalSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.SalSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.SalSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.SalSemp10Column), objValue) Then Me.Item(dtF24_014.SalSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.SalSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.SalSemp10Column.ColumnName)
        Me.Item(dtF24_014.SalSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Short column for the ...Semp10 group, converted through GetFieldShort like NumImmSemp09.
    ''' </summary>
    Public Property NumImmSemp10() As Short
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumImmSemp10Column)
        Dim shtValue As Short = Me.GetFieldShort(objValue, dtF24_014.NumImmSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumImmSemp10Column), objValue) Then Me.Item(dtF24_014.NumImmSemp10Column) = objValue
        Return (shtValue)
      End Get
      Set(ByVal Value As Short)
        Dim objValue As Object = Me.Item(dtF24_014.NumImmSemp10Column)
        ' SetField receives a Short here. If it stores a differently typed box, a later getter's
        ' Object.Equals will see a type mismatch and write the object back.
        Me.SetField(objValue, Value, dtF24_014.NumImmSemp10Column.ColumnName)
        Me.Item(dtF24_014.NumImmSemp10Column) = objValue
      End Set
    End Property
    Public Property RateazSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.RateazSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.RateazSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.RateazSemp10Column), objValue) Then Me.Item(dtF24_014.RateazSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.RateazSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.RateazSemp10Column.ColumnName)
        Me.Item(dtF24_014.RateazSemp10Column) = objValue
      End Set
    End Property
    Public Property AnnoRifSemp10() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.AnnoRifSemp10Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.AnnoRifSemp10Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.AnnoRifSemp10Column), objValue) Then Me.Item(dtF24_014.AnnoRifSemp10Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.AnnoRifSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.AnnoRifSemp10Column.ColumnName)
        Me.Item(dtF24_014.AnnoRifSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Decimal column for the ...Semp10 group. The parameterless getter fixes bolNegative at False,
    ''' and writes must use this property because the overload has no setter.
    ''' </summary>
    Public Property DetrazSemp10() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DetrazSemp10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dtF24_014.DetrazSemp10Column), objValue) Then Me.Item(dtF24_014.DetrazSemp10Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.DetrazSemp10Column.ColumnName)
        Me.Item(dtF24_014.DetrazSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Read-only counterpart that forwards bolNegative to GetFieldDec unchanged. It still writes
    ''' the object back when it changed, so even this read can modify the row.
    ''' </summary>
    Public ReadOnly Property DetrazSemp10(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DetrazSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DetrazSemp10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.DetrazSemp10Column), objValue) Then Me.Item(dtF24_014.DetrazSemp10Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' Same Decimal pattern as DebitoSemp09, bound to the ...Semp10 column.
    ''' </summary>
    Public Property DebitoSemp10() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DebitoSemp10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dtF24_014.DebitoSemp10Column), objValue) Then Me.Item(dtF24_014.DebitoSemp10Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.DebitoSemp10Column.ColumnName)
        Me.Item(dtF24_014.DebitoSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' With bolNegative True or False, the column read and the write-back rule stay the same. Only
    ''' the flag handed to GetFieldDec differs.
    ''' </summary>
    Public ReadOnly Property DebitoSemp10(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.DebitoSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.DebitoSemp10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.DebitoSemp10Column), objValue) Then Me.Item(dtF24_014.DebitoSemp10Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' Decimal column with the same three-part shape as CreditoSemp09.
    ''' </summary>
    Public Property CreditoSemp10() As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.CreditoSemp10Column.ColumnName, False)
        If Not Object.Equals(Me.Item(dtF24_014.CreditoSemp10Column), objValue) Then Me.Item(dtF24_014.CreditoSemp10Column) = objValue
        Return (decField)
      End Get
      Set(ByVal Value As Decimal)
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp10Column)
        Me.SetField(objValue, Value, dtF24_014.CreditoSemp10Column.ColumnName)
        Me.Item(dtF24_014.CreditoSemp10Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Passing False here reproduces the parameterless CreditoSemp10 getter exactly.
    ''' </summary>
    Public ReadOnly Property CreditoSemp10(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CreditoSemp10Column)
        Dim decField As Decimal = Me.GetFieldDec(objValue, dtF24_014.CreditoSemp10Column.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dtF24_014.CreditoSemp10Column), objValue) Then Me.Item(dtF24_014.CreditoSemp10Column) = objValue
        Return (decField)
      End Get
    End Property
    ''' <summary>
    ''' NumCerPA1 through NumCerPA6 are six parallel String columns with identical accessors. They
    ''' differ only in the column object each one reads and writes.
    ''' </summary>
    Public Property NumCerPA1() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA1Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA1Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA1Column), objValue) Then Me.Item(dtF24_014.NumCerPA1Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA1Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA1Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA1Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Same String accessor as NumCerPA1, bound to its own column.
    ''' </summary>
    Public Property NumCerPA2() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA2Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA2Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA2Column), objValue) Then Me.Item(dtF24_014.NumCerPA2Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA2Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA2Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA2Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Same String accessor as NumCerPA1, bound to its own column.
    ''' </summary>
    Public Property NumCerPA3() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA3Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA3Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA3Column), objValue) Then Me.Item(dtF24_014.NumCerPA3Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA3Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA3Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA3Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Same String accessor as NumCerPA1, bound to its own column.
    ''' </summary>
    Public Property NumCerPA4() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA4Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA4Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA4Column), objValue) Then Me.Item(dtF24_014.NumCerPA4Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA4Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA4Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA4Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Same String accessor as NumCerPA1, bound to its own column.
    ''' </summary>
    Public Property NumCerPA5() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA5Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA5Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA5Column), objValue) Then Me.Item(dtF24_014.NumCerPA5Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA5Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA5Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA5Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Last of the six parallel String columns, handled like the other five.
    ''' </summary>
    Public Property NumCerPA6() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA6Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.NumCerPA6Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.NumCerPA6Column), objValue) Then Me.Item(dtF24_014.NumCerPA6Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.NumCerPA6Column)
        Me.SetField(objValue, Value, dtF24_014.NumCerPA6Column.ColumnName)
        Me.Item(dtF24_014.NumCerPA6Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Filler20 is read and written like any other String column, and neither accessor treats it
    ''' specially.
    ''' </summary>
    Public Property Filler20() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.Filler20Column)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.Filler20Column.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.Filler20Column), objValue) Then Me.Item(dtF24_014.Filler20Column) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.Filler20Column)
        Me.SetField(objValue, Value, dtF24_014.Filler20Column.ColumnName)
        Me.Item(dtF24_014.Filler20Column) = objValue
      End Set
    End Property
    ''' <summary>
    ''' String column with the standard accessors. Setting it goes through SetField and an
    ''' unconditional write, like every other setter.
    ''' </summary>
    Public Property RataGenerata() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.RataGenerataColumn)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.RataGenerataColumn.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.RataGenerataColumn), objValue) Then Me.Item(dtF24_014.RataGenerataColumn) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.RataGenerataColumn)
        Me.SetField(objValue, Value, dtF24_014.RataGenerataColumn.ColumnName)
        Me.Item(dtF24_014.RataGenerataColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' String column using the same GetFieldString and SetField steps as the others.
    ''' </summary>
    Public Property CodFisCoob() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CodFisCoobColumn)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.CodFisCoobColumn.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.CodFisCoobColumn), objValue) Then Me.Item(dtF24_014.CodFisCoobColumn) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.CodFisCoobColumn)
        Me.SetField(objValue, Value, dtF24_014.CodFisCoobColumn.ColumnName)
        Me.Item(dtF24_014.CodFisCoobColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Short column converted by GetFieldShort. Its getter always returns a number, even for a
    ''' DBNull cell.
    ''' </summary>
    Public Property CodIdCood() As Short
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CodIdCoodColumn)
        Dim shtValue As Short = Me.GetFieldShort(objValue, dtF24_014.CodIdCoodColumn.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.CodIdCoodColumn), objValue) Then Me.Item(dtF24_014.CodIdCoodColumn) = objValue
        Return (shtValue)
      End Get
      Set(ByVal Value As Short)
        Dim objValue As Object = Me.Item(dtF24_014.CodIdCoodColumn)
        ' The Short Value is passed with the current cell object, and whatever SetField leaves in
        ' objValue is stored next.
        Me.SetField(objValue, Value, dtF24_014.CodIdCoodColumn.ColumnName)
        Me.Item(dtF24_014.CodIdCoodColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Short column. Its getter writes the object back only if it no longer matches the cell, so
    ''' a plain read is not a column assignment the way setting it is.
    ''' </summary>
    Public Property StatoTelDich() As Short
      Get
        Dim objValue As Object = Me.Item(dtF24_014.StatoTelDichColumn)
        Dim shtValue As Short = Me.GetFieldShort(objValue, dtF24_014.StatoTelDichColumn.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.StatoTelDichColumn), objValue) Then Me.Item(dtF24_014.StatoTelDichColumn) = objValue
        Return (shtValue)
      End Get
      Set(ByVal Value As Short)
        Dim objValue As Object = Me.Item(dtF24_014.StatoTelDichColumn)
        Me.SetField(objValue, Value, dtF24_014.StatoTelDichColumn.ColumnName)
        ' Setting writes even when Value equals the stored number. For example, assigning 3 to a
        ' cell that already holds 3 still goes through the indexer and raises the column-change
        ' events.
        Me.Item(dtF24_014.StatoTelDichColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' String column handled like the other string accessors. The getter assigns the object back
    ''' after GetFieldString only when it no longer matches the cell.
    ''' </summary>
    Public Property CodCabAdd() As String
      Get
        Dim objValue As Object = Me.Item(dtF24_014.CodCabAddColumn)
        Dim strField As String = Me.GetFieldString(objValue, dtF24_014.CodCabAddColumn.ColumnName)
        If Not Object.Equals(Me.Item(dtF24_014.CodCabAddColumn), objValue) Then Me.Item(dtF24_014.CodCabAddColumn) = objValue
        Return (strField)
      End Get
      Set(ByVal Value As String)
        Dim objValue As Object = Me.Item(dtF24_014.CodCabAddColumn)
        Me.SetField(objValue, Value, dtF24_014.CodCabAddColumn.ColumnName)
        ' As in every setter, this unconditional assignment after SetField is the only place the
        ' new value reaches the row in this property.
        Me.Item(dtF24_014.CodCabAddColumn) = objValue
      End Set
    End Property
  End Class
#End Region

#End Region

End Class

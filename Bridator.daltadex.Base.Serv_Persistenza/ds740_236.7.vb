Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _740_236Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The 30-day flag is text, not a Boolean. Under Option Strict On it cannot be tested as
        ''' True or False without an explicit conversion, so compare it against the stored string
        ''' instead.
        ''' </summary>
        Public Property N3_No30GG() As String
            Get
                ' The row indexer returns the default version of the cell: the proposed value
                ' while BeginEdit is open on this row, the current value otherwise. On a Deleted
                ' row this read throws DeletedRowInaccessibleException before GetFieldString is
                ' reached.
                Dim value As Object = Me(dt740_236.N3_No30GGColumn)
                ' The raw cell goes to GetFieldString with the column name, and it may be DBNull
                ' for an unset column. What a caller gets back for an empty cell is decided by
                ' that helper, not by this property.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N3_No30GGColumn.ColumnName)
                ' Once GetFieldString has seen the cell, the getter assigns the object back
                ' through the row indexer, just as a set would, but only if it no longer matches
                ' the cell. All getters here do this, so a change to the write-back should be made
                ' in every getter alike, or reads will affect the row unevenly.
                If Not Object.Equals(Me(dt740_236.N3_No30GGColumn), value) Then Me(dt740_236.N3_No30GGColumn) = value
                ' result was fixed before the guard ran, so the returned string is the helper's
                ' answer for the cell as first read, even when the guard then assigns.
                Return result
            End Get
            Set(ByVal value As String)
                ' Take the current cell first, so SetField works from the existing content, the
                ' new value and the column name together.
                Dim datac As Object = Me(dt740_236.N3_No30GGColumn)
                ' The helper receives the column's name as a string, not the DataColumn object, so
                ' anything it keys on the name follows ColumnName; renaming the column in the
                ' table changes what SetField sees here.
                MyBase.SetField(datac, value, dt740_236.N3_No30GGColumn.ColumnName)
                ' The cell receives datac, the object handed to SetField, not the value argument.
                ' Whatever SetField leaves in datac is what lands in the row. Assigning value
                ' straight to the column would skip SetField's handling.
                Me(dt740_236.N3_No30GGColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The filing year is held as a String, so ordering is textual. Ordinally "999" sorts after
        ''' "2020". Convert to a number before comparing years or taking the latest one.
        ''' </summary>
        Public Property N3_AnnoPresEstr() As String
            Get
                ' Same read as N3_No30GG, with the same versioning: inside BeginEdit a year
                ' written a moment earlier is visible here before EndEdit commits it.
                Dim value As Object = Me(dt740_236.N3_AnnoPresEstrColumn)
                ' Numeric checks are left to the caller. Integer.TryParse(result, n) accepts
                ' "2020" and sets n to 2020, while "20A0" returns False and leaves n at 0, so test
                ' the Boolean rather than n.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N3_AnnoPresEstrColumn.ColumnName)
                ' For boxed strings Object.Equals compares content, so a cell holding "2020" and a
                ' local holding a separate "2020" string count as equal and nothing is assigned.
                ' Two DBNull cells also match, since DBNull.Value is one shared instance.
                If Not Object.Equals(Me(dt740_236.N3_AnnoPresEstrColumn), value) Then Me(dt740_236.N3_AnnoPresEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' A Deleted row throws on this read, so for such a row the setter stops here and
                ' SetField never runs.
                Dim datac As Object = Me(dt740_236.N3_AnnoPresEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N3_AnnoPresEstrColumn.ColumnName)
                ' Every indexer assignment raises the table's ColumnChanging and ColumnChanged
                ' events, whether or not datac differs from the old cell, so handlers that react
                ' to the year get one call per set.
                Me(dt740_236.N3_AnnoPresEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The row number of the N4 group, and the only Short among its fields. GetFieldShort
        ''' converts the cell. The Short type caps the range at -32768 to 32767: CShort(40000)
        ''' throws OverflowException before this setter is ever entered.
        ''' </summary>
        Public Property N4_Rigo() As Short
            Get
                ' Kept in a local so GetFieldShort and the guard's comparison below both work from
                ' the same object.
                Dim value As Object = Me(dt740_236.N4_RigoColumn)
                ' Short has no empty state of its own, so this property cannot return Nothing; an
                ' unset cell reaches the caller as whatever Short GetFieldShort produces, and a
                ' caller that must tell empty from zero has to check the row's IsNull for this
                ' column.
                Dim result As Short = MyBase.GetFieldShort(value, dt740_236.N4_RigoColumn.ColumnName)
                ' Object.Equals matches boxed numbers by type as well as value: Short 5 equals
                ' Short 5, but a boxed Integer 5 does not equal a boxed Short 5, so a differently
                ' typed number in value would trigger the assignment.
                If Not Object.Equals(Me(dt740_236.N4_RigoColumn), value) Then Me(dt740_236.N4_RigoColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                ' Read before the write, so SetField sees the old row number alongside the new
                ' one, for example 3 in the cell and 4 in value.
                Dim datac As Object = Me(dt740_236.N4_RigoColumn)
                ' value is already a Short, so nothing above 32767 or below -32768 can arrive
                ' here; larger numbers would need a wider column type and property type together.
                MyBase.SetField(datac, value, dt740_236.N4_RigoColumn.ColumnName)
                ' If the column's DataType cannot hold what SetField left in datac, this
                ' assignment throws ArgumentException and the cell keeps its previous content.
                Me(dt740_236.N4_RigoColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The date is kept as text. This property does no date parsing, so the caller's string
        ''' goes to SetField as given, and the getter returns text rather than a Date.
        ''' </summary>
        Public Property N4_DataEstr() As String
            Get
                ' Held in an Object local because the cell may be DBNull rather than a String; a
                ' String local would need a conversion, and CStr on DBNull.Value throws
                ' InvalidCastException.
                Dim value As Object = Me(dt740_236.N4_DataEstrColumn)
                ' Any text passes as a date here, including an empty string or an impossible day.
                ' To compare dates, parse with Date.TryParseExact and a fixed format so day and
                ' month order does not depend on the current culture.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_DataEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_DataEstrColumn), value) Then Me(dt740_236.N4_DataEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_DataEstrColumn)
                ' The text the caller writes is the text later readers get back, so writers must
                ' agree on one layout; dd/MM/yyyy text on one line and yyyy-MM-dd text on another
                ' neither sort nor compare consistently as strings.
                MyBase.SetField(datac, value, dt740_236.N4_DataEstrColumn.ColumnName)
                Me(dt740_236.N4_DataEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Text column with no conversion in this property: it applies no trimming or case change
        ''' itself, so "A" and "a" remain different values under String.Equals and the Object.Equals
        ''' guard.
        ''' </summary>
        Public Property N4_Serie() As String
            Get
                Dim value As Object = Me(dt740_236.N4_SerieColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_SerieColumn.ColumnName)
                ' The guard reads the column afresh instead of reusing value, so it compares what
                ' the row holds now with the object the helper was given.
                If Not Object.Equals(Me(dt740_236.N4_SerieColumn), value) Then Me(dt740_236.N4_SerieColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_SerieColumn)
                MyBase.SetField(datac, value, dt740_236.N4_SerieColumn.ColumnName)
                Me(dt740_236.N4_SerieColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Held as String rather than a number, so text such as "007" is not forced to 7 by the
        ''' property type.
        ''' </summary>
        Public Property N4_NumEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N4_NumEstrColumn)
                ' Arithmetic needs a conversion, and it is lossy: Integer.Parse("007") gives 7,
                ' and 7.ToString() gives "7", so write back the caller's original text rather than
                ' a round-tripped number.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_NumEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_NumEstrColumn), value) Then Me(dt740_236.N4_NumEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_NumEstrColumn)
                ' Stored as SetField leaves it; a number written as "7" on one line and "007" on
                ' another will not match under string comparison.
                MyBase.SetField(datac, value, dt740_236.N4_NumEstrColumn.ColumnName)
                Me(dt740_236.N4_NumEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The sub-number is text, like the number it belongs to. Keep the two in the same form
        ''' when building or matching a registration reference.
        ''' </summary>
        Public Property N4_SottNum() As String
            Get
                Dim value As Object = Me(dt740_236.N4_SottNumColumn)
                ' References built from the number and sub-number must use the same text on both
                ' sides: "12" with "3" and "012" with "3" are different keys to any ordinal
                ' comparison.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_SottNumColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_SottNumColumn), value) Then Me(dt740_236.N4_SottNumColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_SottNumColumn)
                ' If the column has a MaxLength and the text passed on is longer, the assignment
                ' below throws ArgumentException rather than truncating.
                MyBase.SetField(datac, value, dt740_236.N4_SottNumColumn.ColumnName)
                Me(dt740_236.N4_SottNumColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The office code and the office name (ComUffReg) are separate columns. Setting one never
        ''' updates the other, so a caller that changes the code must set the name as well.
        ''' </summary>
        Public Property N4_CodComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N4_CodComUffRegColumn)
                ' Returned as text, so a code with leading zeros keeps them; comparing codes as
                ' numbers would make "0123" and "123" collide.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_CodComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_CodComUffRegColumn), value) Then Me(dt740_236.N4_CodComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_CodComUffRegColumn)
                ' Setting the code and then the name is two assignments, each with its own
                ' ColumnChanged event, so a column handler sees the new code beside the old name
                ' in between. Wrapped in BeginEdit and EndEdit, the row raises RowChanged once,
                ' after both are in place.
                MyBase.SetField(datac, value, dt740_236.N4_CodComUffRegColumn.ColumnName)
                Me(dt740_236.N4_CodComUffRegColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' A separate column from CodComUffReg. Nothing here derives one from the other.
        ''' </summary>
        Public Property N4_SubCod() As String
            Get
                Dim value As Object = Me(dt740_236.N4_SubCodColumn)
                ' Read independently of the code column beside it; an empty code and an empty
                ' sub-code are each judged on their own by GetFieldString.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_SubCodColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_SubCodColumn), value) Then Me(dt740_236.N4_SubCodColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_SubCodColumn)
                ' Writes only the SubCod column; RejectChanges on the row would undo it together
                ' with every other column changed since the last AcceptChanges.
                MyBase.SetField(datac, value, dt740_236.N4_SubCodColumn.ColumnName)
                Me(dt740_236.N4_SubCodColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The office name is independent of N4_CodComUffReg. This setter leaves the code column
        ''' untouched.
        ''' </summary>
        Public Property N4_ComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N4_ComUffRegColumn)
                ' The name is returned as stored, so a name that no longer matches the code comes
                ' back without complaint.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_ComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_ComUffRegColumn), value) Then Me(dt740_236.N4_ComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_ComUffRegColumn)
                ' No lookup from code to name happens on this path; the value comes only from the
                ' caller through SetField.
                MyBase.SetField(datac, value, dt740_236.N4_ComUffRegColumn.ColumnName)
                Me(dt740_236.N4_ComUffRegColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The contract id is text with no check here. Two lines holding the same id are not
        ''' rejected by these accessors.
        ''' </summary>
        Public Property N4_CodIdContr() As String
            Get
                Dim value As Object = Me(dt740_236.N4_CodIdContrColumn)
                ' A duplicate check has to be done by the caller, for example by comparing
                ' N4_CodIdContr with N5_CodIdContr and N6_CodIdContr of the same row, using
                ' String.Equals with StringComparison.Ordinal when case matters.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_CodIdContrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_CodIdContrColumn), value) Then Me(dt740_236.N4_CodIdContrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_CodIdContrColumn)
                ' SetField gets the current id as well as the new one; for a row that existed
                ' before the last AcceptChanges, DataRowVersion.Original still gives the old id
                ' after this write.
                MyBase.SetField(datac, value, dt740_236.N4_CodIdContrColumn.ColumnName)
                Me(dt740_236.N4_CodIdContrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Its own column, separate from N3_No30GG: setting this flag leaves N3's as it was, and
        ''' the two can disagree.
        ''' </summary>
        Public Property N4_No30GG() As String
            Get
                Dim value As Object = Me(dt740_236.N4_No30GGColumn)
                ' Tests on this flag compare text, and default String equality is ordinal, so "X"
                ' and "x" are different values.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_No30GGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_No30GGColumn), value) Then Me(dt740_236.N4_No30GGColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_No30GGColumn)
                MyBase.SetField(datac, value, dt740_236.N4_No30GGColumn.ColumnName)
                Me(dt740_236.N4_No30GGColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Held in its own column and not tied to N3_AnnoPresEstr; writing one year never changes
        ''' the other.
        ''' </summary>
        Public Property N4_AnnoPresEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N4_AnnoPresEstrColumn)
                ' Same textual value as the N3 year, so "2020" and " 2020" are different strings
                ' unless the helper trims them.
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N4_AnnoPresEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N4_AnnoPresEstrColumn), value) Then Me(dt740_236.N4_AnnoPresEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N4_AnnoPresEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N4_AnnoPresEstrColumn.ColumnName)
                Me(dt740_236.N4_AnnoPresEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The N5 group starts here. It has the same eleven columns as N4 (Rigo through
        ''' AnnoPresEstr), and each property touches only its own N5 column. Copying a line from N4
        ''' to N5 therefore means assigning each of the eleven properties separately.
        ''' </summary>
        Public Property N5_Rigo() As Short
            Get
                ' Reading an N5 column does not touch N4 or N6 columns, and the guard below can
                ' only assign to the N5 column.
                Dim value As Object = Me(dt740_236.N5_RigoColumn)
                ' Same Short conversion as N4_Rigo, with the same -32768 to 32767 range.
                Dim result As Short = MyBase.GetFieldShort(value, dt740_236.N5_RigoColumn.ColumnName)
                ' Same guard as N4_Rigo: a boxed Short compared with a boxed Short of the same
                ' number is equal, so reading an unchanged row number makes no assignment.
                If Not Object.Equals(Me(dt740_236.N5_RigoColumn), value) Then Me(dt740_236.N5_RigoColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                ' Setting N5_Rigo renumbers nothing else: each Rigo is its own Short column, so
                ' sequences such as 1, 1, 3 across N4, N5 and N6 are accepted here.
                Dim datac As Object = Me(dt740_236.N5_RigoColumn)
                MyBase.SetField(datac, value, dt740_236.N5_RigoColumn.ColumnName)
                Me(dt740_236.N5_RigoColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Copying a date from N4 is N5_DataEstr = N4_DataEstr: the text goes out through
        ''' GetFieldString on the N4 column and in through SetField on the N5 column, so both
        ''' helpers see it.
        ''' </summary>
        Public Property N5_DataEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N5_DataEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_DataEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_DataEstrColumn), value) Then Me(dt740_236.N5_DataEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_DataEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N5_DataEstrColumn.ColumnName)
                Me(dt740_236.N5_DataEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Separate from N4_Serie; an N5 value can differ from N4's with no check here.
        ''' </summary>
        Public Property N5_Serie() As String
            Get
                Dim value As Object = Me(dt740_236.N5_SerieColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_SerieColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_SerieColumn), value) Then Me(dt740_236.N5_SerieColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_SerieColumn)
                MyBase.SetField(datac, value, dt740_236.N5_SerieColumn.ColumnName)
                Me(dt740_236.N5_SerieColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Text like N4_NumEstr, with the same rule: keep leading zeros as written if numbers are
        ''' later matched across lines.
        ''' </summary>
        Public Property N5_NumEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N5_NumEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_NumEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_NumEstrColumn), value) Then Me(dt740_236.N5_NumEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_NumEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N5_NumEstrColumn.ColumnName)
                Me(dt740_236.N5_NumEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Nothing here sets or checks N5_SottNum against N5_NumEstr; writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property N5_SottNum() As String
            Get
                Dim value As Object = Me(dt740_236.N5_SottNumColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_SottNumColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_SottNumColumn), value) Then Me(dt740_236.N5_SottNumColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_SottNumColumn)
                MyBase.SetField(datac, value, dt740_236.N5_SottNumColumn.ColumnName)
                Me(dt740_236.N5_SottNumColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Like the N4 pair, code and name are set separately; BeginEdit and EndEdit land both in
        ''' one row edit.
        ''' </summary>
        Public Property N5_CodComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N5_CodComUffRegColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_CodComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_CodComUffRegColumn), value) Then Me(dt740_236.N5_CodComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_CodComUffRegColumn)
                MyBase.SetField(datac, value, dt740_236.N5_CodComUffRegColumn.ColumnName)
                Me(dt740_236.N5_CodComUffRegColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Its own column in the N5 group; clearing N5_CodComUffReg leaves this sub-code as it was.
        ''' </summary>
        Public Property N5_SubCod() As String
            Get
                Dim value As Object = Me(dt740_236.N5_SubCodColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_SubCodColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_SubCodColumn), value) Then Me(dt740_236.N5_SubCodColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_SubCodColumn)
                MyBase.SetField(datac, value, dt740_236.N5_SubCodColumn.ColumnName)
                Me(dt740_236.N5_SubCodColumn) = datac
            End Set
        End Property

        Public Property N5_ComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N5_ComUffRegColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_ComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_ComUffRegColumn), value) Then Me(dt740_236.N5_ComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_ComUffRegColumn)
                MyBase.SetField(datac, value, dt740_236.N5_ComUffRegColumn.ColumnName)
                Me(dt740_236.N5_ComUffRegColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Compared with the N4 and N6 ids only by callers; two groups holding the same id pass
        ''' through these accessors unchanged.
        ''' </summary>
        Public Property N5_CodIdContr() As String
            Get
                Dim value As Object = Me(dt740_236.N5_CodIdContrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_CodIdContrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_CodIdContrColumn), value) Then Me(dt740_236.N5_CodIdContrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_CodIdContrColumn)
                MyBase.SetField(datac, value, dt740_236.N5_CodIdContrColumn.ColumnName)
                Me(dt740_236.N5_CodIdContrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' N5's own flag column; N3_No30GG and N4_No30GG are unaffected by this property.
        ''' </summary>
        Public Property N5_No30GG() As String
            Get
                Dim value As Object = Me(dt740_236.N5_No30GGColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_No30GGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_No30GGColumn), value) Then Me(dt740_236.N5_No30GGColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_No30GGColumn)
                MyBase.SetField(datac, value, dt740_236.N5_No30GGColumn.ColumnName)
                Me(dt740_236.N5_No30GGColumn) = datac
            End Set
        End Property

        Public Property N5_AnnoPresEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N5_AnnoPresEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N5_AnnoPresEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N5_AnnoPresEstrColumn), value) Then Me(dt740_236.N5_AnnoPresEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N5_AnnoPresEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N5_AnnoPresEstrColumn.ColumnName)
                Me(dt740_236.N5_AnnoPresEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The N6 group follows the same column layout as N4 and N5 and is independent of them.
        ''' Clearing an N5 property does not shift N6 values up.
        ''' </summary>
        Public Property N6_Rigo() As Short
            Get
                Dim value As Object = Me(dt740_236.N6_RigoColumn)
                ' Same Short conversion and range as the other Rigo properties.
                Dim result As Short = MyBase.GetFieldShort(value, dt740_236.N6_RigoColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_RigoColumn), value) Then Me(dt740_236.N6_RigoColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                ' Writing N6_Rigo while N5_Rigo is empty is allowed; group order is up to the
                ' caller, as none of these setters look at another group.
                Dim datac As Object = Me(dt740_236.N6_RigoColumn)
                MyBase.SetField(datac, value, dt740_236.N6_RigoColumn.ColumnName)
                Me(dt740_236.N6_RigoColumn) = datac
            End Set
        End Property

        Public Property N6_DataEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N6_DataEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_DataEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_DataEstrColumn), value) Then Me(dt740_236.N6_DataEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_DataEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N6_DataEstrColumn.ColumnName)
                Me(dt740_236.N6_DataEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Because a getter can assign to the row, a read is not guaranteed write-free; share a row
        ''' across threads only under the same locking used for writes.
        ''' </summary>
        Public Property N6_Serie() As String
            Get
                Dim value As Object = Me(dt740_236.N6_SerieColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_SerieColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_SerieColumn), value) Then Me(dt740_236.N6_SerieColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_SerieColumn)
                MyBase.SetField(datac, value, dt740_236.N6_SerieColumn.ColumnName)
                Me(dt740_236.N6_SerieColumn) = datac
            End Set
        End Property

        Public Property N6_NumEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N6_NumEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_NumEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_NumEstrColumn), value) Then Me(dt740_236.N6_NumEstrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_NumEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N6_NumEstrColumn.ColumnName)
                Me(dt740_236.N6_NumEstrColumn) = datac
            End Set
        End Property

        Public Property N6_SottNum() As String
            Get
                Dim value As Object = Me(dt740_236.N6_SottNumColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_SottNumColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_SottNumColumn), value) Then Me(dt740_236.N6_SottNumColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_SottNumColumn)
                MyBase.SetField(datac, value, dt740_236.N6_SottNumColumn.ColumnName)
                Me(dt740_236.N6_SottNumColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' The N6 code and name follow the same two-column rule as N4 and N5.
        ''' </summary>
        Public Property N6_CodComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N6_CodComUffRegColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_CodComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_CodComUffRegColumn), value) Then Me(dt740_236.N6_CodComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_CodComUffRegColumn)
                MyBase.SetField(datac, value, dt740_236.N6_CodComUffRegColumn.ColumnName)
                Me(dt740_236.N6_CodComUffRegColumn) = datac
            End Set
        End Property

        Public Property N6_SubCod() As String
            Get
                Dim value As Object = Me(dt740_236.N6_SubCodColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_SubCodColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_SubCodColumn), value) Then Me(dt740_236.N6_SubCodColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_SubCodColumn)
                MyBase.SetField(datac, value, dt740_236.N6_SubCodColumn.ColumnName)
                Me(dt740_236.N6_SubCodColumn) = datac
            End Set
        End Property

        Public Property N6_ComUffReg() As String
            Get
                Dim value As Object = Me(dt740_236.N6_ComUffRegColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_ComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_ComUffRegColumn), value) Then Me(dt740_236.N6_ComUffRegColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_ComUffRegColumn)
                MyBase.SetField(datac, value, dt740_236.N6_ComUffRegColumn.ColumnName)
                Me(dt740_236.N6_ComUffRegColumn) = datac
            End Set
        End Property

        Public Property N6_CodIdContr() As String
            Get
                Dim value As Object = Me(dt740_236.N6_CodIdContrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_CodIdContrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_CodIdContrColumn), value) Then Me(dt740_236.N6_CodIdContrColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_CodIdContrColumn)
                MyBase.SetField(datac, value, dt740_236.N6_CodIdContrColumn.ColumnName)
                Me(dt740_236.N6_CodIdContrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' Not linked to any other No30GG column; each group's flag is read and written only
        ''' through its own property.
        ''' </summary>
        Public Property N6_No30GG() As String
            Get
                Dim value As Object = Me(dt740_236.N6_No30GGColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_No30GGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_No30GGColumn), value) Then Me(dt740_236.N6_No30GGColumn) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_No30GGColumn)
                MyBase.SetField(datac, value, dt740_236.N6_No30GGColumn.ColumnName)
                Me(dt740_236.N6_No30GGColumn) = datac
            End Set
        End Property

        Public Property N6_AnnoPresEstr() As String
            Get
                Dim value As Object = Me(dt740_236.N6_AnnoPresEstrColumn)
                Dim result As String = MyBase.GetFieldString(value, dt740_236.N6_AnnoPresEstrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N6_AnnoPresEstrColumn), value) Then Me(dt740_236.N6_AnnoPresEstrColumn) = value
                ' The assignment only happens when the fresh cell and value differ, so repeated
                ' reads of an unchanged year do not pile up ColumnChanged events.
                Return result
            End Get
            Set(ByVal value As String)
                Dim datac As Object = Me(dt740_236.N6_AnnoPresEstrColumn)
                MyBase.SetField(datac, value, dt740_236.N6_AnnoPresEstrColumn.ColumnName)
                Me(dt740_236.N6_AnnoPresEstrColumn) = datac
            End Set
        End Property

        ''' <summary>
        ''' N7 follows the same pattern. Its row number is a Short read through GetFieldShort and
        ''' written back through SetField like the others.
        ''' </summary>
        Public Property N7_Rigo() As Short
            Get
                Dim value As Object = Me(dt740_236.N7_RigoColumn)
                ' Returns a Short like the N4 to N6 row numbers, so the same -32768 to 32767 range
                ' and the same empty-versus-zero question apply.
                Dim result As Short = MyBase.GetFieldShort(value, dt740_236.N7_RigoColumn.ColumnName)
                If Not Object.Equals(Me(dt740_236.N7_RigoColumn), value) Then Me(dt740_236.N7_RigoColumn) = value
                Return result
            End Get
            Set(ByVal value As Short)
                Dim datac As Object = Me(dt740_236.N7_RigoColumn)
                ' The Short goes to SetField together with the current cell, and the indexer below
                ' then stores whatever SetField left in datac, as in the other Rigo setters.
                MyBase.SetField(datac, value, dt740_236.N7_RigoColumn.ColumnName)
                Me(dt740_236.N7_RigoColumn) = datac
            End Set
        End Property

    End Class

End Class

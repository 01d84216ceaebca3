Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
    Inherits DataSetBase
    Partial Public Class _740_072Row
        Inherits DataRowBase

#Region "VarDimVal56 Data Field"
        ''' <summary>
        ''' This field is declared here only with the bolNegative parameter and has no setter,
        ''' so writes to it cannot go through this property.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal56(bolNegative As Boolean) As Long
            Get
                ' Me(column) returns the raw stored Object, which is DBNull.Value for a null
                ' field rather than Nothing. Conversion and null handling therefore rest
                ' entirely with GetFieldlong, which also receives the column name. On a row
                ' whose RowState is Deleted, Me(column) throws DeletedRowInaccessibleException
                ' before GetFieldlong runs.
                Return GetFieldlong(Me(dt740_072.VarDimVal56Column), dt740_072.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod57 Data Field"
        ''' <summary>
        ''' Each numbered field follows this shape: a String code property, plus a Long value
        ''' property with a parameterless read-write form and a read-only Boolean-flag form. The
        ''' numbers are not contiguous, so a field number absent from this class has no accessor
        ''' here.
        ''' </summary>
        Public Overloads Property VarDimCod57() As String
            Get
                ' Code fields are read through GetFieldString with no negative flag. Whatever
                ' that helper returns for a DBNull cell is what callers of every VarDimCod
                ' property see.
                Return GetFieldString(Me(dt740_072.VarDimCod57Column), dt740_072.VarDimCod57Column.ColumnName)
            End Get
            Set(value As String)
                ' SetField receives the current cell contents, the new value and the column
                ' name. It is the only write route used for code fields in this class.
                SetField(Me(dt740_072.VarDimCod57Column), value, dt740_072.VarDimCod57Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal57 Data Field"
        ''' <summary>
        ''' Overloads lets this read-write property share its name with the Boolean-parameter
        ''' form below. VB chooses between them by whether an argument is given, so an
        ''' assignment like VarDimVal57 = x always reaches this setter.
        ''' </summary>
        Public Overloads Property VarDimVal57() As Long
            Get
                ' Passing False pins the parameterless getter to the same result as
                ' VarDimVal57(False). Callers who need negative results must use the overload
                ' below and pass True.
                Return GetFieldlong(Me(dt740_072.VarDimVal57Column), dt740_072.VarDimVal57Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes always take a plain Long. The negative flag plays no part here, so
                ' whatever sign the caller supplies is what gets stored.
                SetField(Me(dt740_072.VarDimVal57Column), value, dt740_072.VarDimVal57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form is read-only because the flag only affects how the stored value is read.
        ''' VarDimVal57(True) and VarDimVal57 read the same cell and differ only in the flag
        ''' handed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal57(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal57Column), dt740_072.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod58 Data Field"
        ''' <summary>
        ''' VarDimCod58 and VarDimVal58 are tied only by the 58 in their column names; nothing here
        ''' checks that a code and its value are set together or agree with each other.
        ''' </summary>
        Public Overloads Property VarDimCod58() As String
            Get
                ' The column object is named twice, once for the cell lookup and once for its
                ' name. Both must point at the same column, or the helper receives one column's
                ' data labelled with another's name.
                Return GetFieldString(Me(dt740_072.VarDimCod58Column), dt740_072.VarDimCod58Column.ColumnName)
            End Get
            Set(value As String)
                ' The string goes to SetField exactly as the caller passed it; this setter does no
                ' trimming, length check or conversion of Nothing, so any such handling would have
                ' to happen in SetField.
                SetField(Me(dt740_072.VarDimCod58Column), value, dt740_072.VarDimCod58Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal58 Data Field"
        ''' <summary>
        ''' Worked example: row.VarDimVal58 = 12 binds to this setter, and a later read of
        ''' row.VarDimVal58 fetches the same column back through GetFieldlong with False fixed.
        ''' </summary>
        Public Overloads Property VarDimVal58() As Long
            Get
                ' This lookup relies on dt740_072 being the table that owns the row; the DataRow
                ' indexer taking a DataColumn throws ArgumentException when the column belongs to
                ' a different table.
                Return GetFieldlong(Me(dt740_072.VarDimVal58Column), dt740_072.VarDimVal58Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' This setter itself neither clamps nor rejects values, so zero, negatives and the
                ' full Long range are all handed on to SetField unchanged.
                SetField(Me(dt740_072.VarDimVal58Column), value, dt740_072.VarDimVal58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as VarDimVal57: this overload and the parameterless getter differ only
        ''' in the flag, so VarDimVal58(False) matches VarDimVal58.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal58(bolNegative As Boolean) As Long
            Get
                ' With no setter on this overload, a statement such as row.VarDimVal58(True) = 5
                ' does not compile; every write must use the parameterless form above.
                Return GetFieldlong(Me(dt740_072.VarDimVal58Column), dt740_072.VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod59 Data Field"
        ''' <summary>
        ''' From field 59 on, each block repeats the 57 and 58 shape with only the number changed,
        ''' so the rules on column binding, the fixed False and the write path apply unchanged.
        ''' </summary>
        Public Overloads Property VarDimCod59() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod59Column), dt740_072.VarDimCod59Column.ColumnName)
            End Get
            Set(value As String)
                ' Setting a code leaves VarDimVal59 untouched; each column is written only by its
                ' own setter, so a new code and an older value can coexist until both are
                ' assigned.
                SetField(Me(dt740_072.VarDimCod59Column), value, dt740_072.VarDimCod59Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal59 Data Field"
        Public Overloads Property VarDimVal59() As Long
            Get
                ' Worked example: for a stored -40, this getter passes False while
                ' VarDimVal59(True) passes True for the same -40; whether the two results differ
                ' is decided inside GetFieldlong.
                Return GetFieldlong(Me(dt740_072.VarDimVal59Column), dt740_072.VarDimVal59Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal59Column), value, dt740_072.VarDimVal59Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean parameter gives this a different signature from the parameterless property,
        ''' which is what lets both live under the name VarDimVal59 with Overloads.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal59(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal59Column), dt740_072.VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod60 Data Field"
        ''' <summary>
        ''' Blocks share nothing but the row, so a field's Region can be edited here without
        ''' affecting its neighbours; the column reference inside must still match the property
        ''' name.
        ''' </summary>
        Public Overloads Property VarDimCod60() As String
            Get
                ' Each call re-reads the cell, so two reads can differ if the row is written in
                ' between; copy the result to a local when a stable value is needed across several
                ' steps.
                Return GetFieldString(Me(dt740_072.VarDimCod60Column), dt740_072.VarDimCod60Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod60Column), value, dt740_072.VarDimCod60Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal60 Data Field"
        ''' <summary>
        ''' Field 60 reads and writes VarDimVal60Column only; its code lives in the separate
        ''' VarDimCod60 column above.
        ''' </summary>
        Public Overloads Property VarDimVal60() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal60Column), dt740_072.VarDimVal60Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' An Integer argument widens to Long implicitly; a Double or Decimal argument is a
                ' narrowing conversion and is accepted only as far as the Option Strict setting in
                ' force allows.
                SetField(Me(dt740_072.VarDimVal60Column), value, dt740_072.VarDimVal60Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal60(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal60Column), dt740_072.VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod61 Data Field"
        ''' <summary>
        ''' Code 61 follows the same String path as the other codes; an assignment of Nothing
        ''' reaches SetField as Nothing, and what ends up stored is up to that helper.
        ''' </summary>
        Public Overloads Property VarDimCod61() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod61Column), dt740_072.VarDimCod61Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod61Column), value, dt740_072.VarDimCod61Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal61 Data Field"
        Public Overloads Property VarDimVal61() As Long
            Get
                ' With False fixed, this getter gives one answer for a stored value whatever the
                ' caller intends; code that must see the flagged reading has to call
                ' VarDimVal61(True) explicitly.
                Return GetFieldlong(Me(dt740_072.VarDimVal61Column), dt740_072.VarDimVal61Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal61Column), value, dt740_072.VarDimVal61Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal61(bolNegative As Boolean) As Long
            Get
                ' Same cell as the getter above; only the flag differs, so a change of column here
                ' must be mirrored there and the reverse.
                Return GetFieldlong(Me(dt740_072.VarDimVal61Column), dt740_072.VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod62 Data Field"
        Public Overloads Property VarDimCod62() As String
            Get
                ' The name passed is taken from the column object at call time, so renaming the
                ' column in the table changes the name the helper sees without touching this line.
                Return GetFieldString(Me(dt740_072.VarDimCod62Column), dt740_072.VarDimCod62Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod62Column), value, dt740_072.VarDimCod62Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal62 Data Field"
        Public Overloads Property VarDimVal62() As Long
            Get
                ' Field 62 keeps the default reading; switching the fixed False to True would
                ' change what every caller of the parameterless form sees.
                Return GetFieldlong(Me(dt740_072.VarDimVal62Column), dt740_072.VarDimVal62Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal62Column), value, dt740_072.VarDimVal62Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal62(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal62Column), dt740_072.VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod63 Data Field"
        ''' <summary>
        ''' Region labels only fold code in the editor and mean nothing at run time; when a property
        ''' is renamed, its Region label must be updated by hand to stay searchable.
        ''' </summary>
        Public Overloads Property VarDimCod63() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod63Column), dt740_072.VarDimCod63Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod63Column), value, dt740_072.VarDimCod63Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal63 Data Field"
        Public Overloads Property VarDimVal63() As Long
            Get
                ' Reading from a Deleted row throws at the indexer, so code that inspects removed
                ' rows must read the Original version through the DataRow API with
                ' DataRowVersion.Original rather than through this property.
                Return GetFieldlong(Me(dt740_072.VarDimVal63Column), dt740_072.VarDimVal63Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal63Column), value, dt740_072.VarDimVal63Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal63(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal63Column), dt740_072.VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod66 Data Field"
        ''' <summary>
        ''' The numbering in this file runs 56 to 63, then 66 to 69, 71, 75 and 76; code that loops
        ''' over field numbers cannot assume each number has an accessor here.
        ''' </summary>
        Public Overloads Property VarDimCod66() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod66Column), dt740_072.VarDimCod66Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod66Column), value, dt740_072.VarDimCod66Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal66 Data Field"
        Public Overloads Property VarDimVal66() As Long
            Get
                ' No caching sits between this getter and the row, so a value written through
                ' VarDimVal66 = x is the value the next read passes to GetFieldlong.
                Return GetFieldlong(Me(dt740_072.VarDimVal66Column), dt740_072.VarDimVal66Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal66Column), value, dt740_072.VarDimVal66Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal66(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal66Column), dt740_072.VarDimVal66Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod67 Data Field"
        Public Overloads Property VarDimCod67() As String
            Get
                ' Codes are returned as plain String; comparing one code with another is left to
                ' the caller, including any case or padding rules.
                Return GetFieldString(Me(dt740_072.VarDimCod67Column), dt740_072.VarDimCod67Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod67Column), value, dt740_072.VarDimCod67Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal67 Data Field"
        Public Overloads Property VarDimVal67() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal67Column), dt740_072.VarDimVal67Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal67Column), value, dt740_072.VarDimVal67Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal67(bolNegative As Boolean) As Long
            Get
                ' Example: row.VarDimVal67(True) and row.VarDimVal67(False) both fetch
                ' VarDimVal67Column once; only the third argument to GetFieldlong differs between
                ' them.
                Return GetFieldlong(Me(dt740_072.VarDimVal67Column), dt740_072.VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod68 Data Field"
        Public Overloads Property VarDimCod68() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod68Column), dt740_072.VarDimCod68Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod68Column), value, dt740_072.VarDimCod68Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal68 Data Field"
        Public Overloads Property VarDimVal68() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal68Column), dt740_072.VarDimVal68Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter writes only VarDimVal68Column; the matching code in VarDimCod68 is
                ' not checked or required before a value is stored.
                SetField(Me(dt740_072.VarDimVal68Column), value, dt740_072.VarDimVal68Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal68(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal68Column), dt740_072.VarDimVal68Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod69 Data Field"
        Public Overloads Property VarDimCod69() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod69Column), dt740_072.VarDimCod69Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod69Column), value, dt740_072.VarDimCod69Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal69 Data Field"
        Public Overloads Property VarDimVal69() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal69Column), dt740_072.VarDimVal69Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal69Column), value, dt740_072.VarDimVal69Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal69(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal69Column), dt740_072.VarDimVal69Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod71 Data Field"
        ''' <summary>
        ''' Field 71 stands alone between 69 and 75 in this file; its code and value use
        ''' VarDimCod71Column and VarDimVal71Column and nothing else.
        ''' </summary>
        Public Overloads Property VarDimCod71() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod71Column), dt740_072.VarDimCod71Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod71Column), value, dt740_072.VarDimCod71Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal71 Data Field"
        Public Overloads Property VarDimVal71() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal71Column), dt740_072.VarDimVal71Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal71Column), value, dt740_072.VarDimVal71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload must keep the same column as the read-write property; pointing it
        ''' elsewhere would make VarDimVal71(False) disagree with VarDimVal71 even though both pass
        ''' False.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal71(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal71Column), dt740_072.VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod75 Data Field"
        Public Overloads Property VarDimCod75() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod75Column), dt740_072.VarDimCod75Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod75Column), value, dt740_072.VarDimCod75Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal75 Data Field"
        Public Overloads Property VarDimVal75() As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal75Column), dt740_072.VarDimVal75Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_072.VarDimVal75Column), value, dt740_072.VarDimVal75Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal75(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.VarDimVal75Column), dt740_072.VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "VarDimCod76 Data Field"
        ''' <summary>
        ''' Code 76 is the last code accessor in this file and pairs by suffix with VarDimVal76,
        ''' which below has only the parameterless form.
        ''' </summary>
        Public Overloads Property VarDimCod76() As String
            Get
                Return GetFieldString(Me(dt740_072.VarDimCod76Column), dt740_072.VarDimCod76Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_072.VarDimCod76Column), value, dt740_072.VarDimCod76Column.ColumnName)
            End Set
        End Property
#End Region

#Region "VarDimVal76 Data Field"
        ''' <summary>
        ''' This field is declared here only in the parameterless read-write form, whose getter
        ''' always passes False to GetFieldlong.
        ''' </summary>
        Public Overloads Property VarDimVal76() As Long
            Get
                ' No Boolean overload accompanies field 76 in this file, so reads through this
                ' block always send False; a caller needing the flagged reading cannot get it from
                ' here.
                Return GetFieldlong(Me(dt740_072.VarDimVal76Column), dt740_072.VarDimVal76Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes work as for every other value field: the Long goes to SetField with the
                ' current cell and the column name, and this setter does not alter its sign or
                ' size.
                SetField(Me(dt740_072.VarDimVal76Column), value, dt740_072.VarDimVal76Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class

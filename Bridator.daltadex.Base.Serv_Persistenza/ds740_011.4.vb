' Provides typed properties over the columns of one row of table 740_011, each reading and writing
' the cell through the DataColumn object that dt740_011 exposes for it. Every getter reads the raw
' cell into objValue, turns it into the property's type with a base-class helper (GetFieldString,
' GetFieldShort, GetFieldDec or GetFieldlong), writes objValue back only if it changed, and
' returns the helper's result. Every setter reads the current cell, hands it with the new value
' and the column name to SetField, then stores objValue. Several setters first check the value
' against a pipe-separated list of allowed values; on a miss they show a message box and return
' without touching the row. P71Perc and P71Canone each also have a read-only overload that takes a
' Boolean and passes it to the helper, where the plain property passes False.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Text column read through GetFieldString. Because the getter can assign to the row, a
        ''' read is not always side-effect free: when the helper leaves a different objValue, the
        ''' write-back is an ordinary DataRow edit. It can move the row's RowState from Unchanged to
        ''' Modified and raise the table's column-change events, just as a setter call would.
        ''' </summary>
        Public Property PIII_Foglio() As String
            Get
                ' The column object is fetched once and used for both the read and the write-back,
                ' so both always address the same cell.
                Dim col As DataColumn = Me.dt740_011.PIII_FoglioColumn
                ' A null cell comes back from the DataRow indexer as DBNull.Value, and that is
                ' what the helper receives. How a null shows up to callers is decided inside
                ' GetFieldString, not here.
                Dim objValue As Object = Me.Item(col)
                ' The column name is passed alongside objValue so the helper can refer to this column
                ' by name. The name comes from the table, not from a literal, so renaming the
                ' column needs no change here.
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_FoglioColumn.ColumnName)
                ' The getter writes objValue back after the helper has read it, but only when it no
                ' longer matches the cell, so a plain read leaves the row alone. Whatever objValue
                ' holds after the helper call is what gets stored. Every getter in this class follows
                ' the same order: read, helper, write-back.
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                ' RetVal was computed before the write-back, so the caller gets the helper's
                ' result even when the cell was just rewritten.
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_FoglioColumn
                ' The current cell value is read before SetField runs, so SetField sees the old
                ' value in objValue next to the new one in value.
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_FoglioColumn.ColumnName)
                ' The row changes only through this assignment from objValue, so it must stay after
                ' SetField. Every setter in this class follows the same order.
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Same read/helper/write-back pattern as PIII_Foglio. The setter has no allowed-value
        ''' list, so any string, including an empty one, goes straight to SetField.
        ''' </summary>
        Public Property PIII_PartC1() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_PartC1Column
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_PartC1Column.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_PartC1Column
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_PartC1Column.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Plain text column with no value check. Any constraint such as a maximum length is
        ''' enforced only by the DataColumn when the final assignment runs, not in this property.
        ''' </summary>
        Public Property PIII_PartC2() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_PartC2Column
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_PartC2Column.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_PartC2Column
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_PartC2Column.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with the same getter and setter shape as PIII_Foglio and no validation.
        ''' </summary>
        Public Property PIII_SubAlt() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_SubAltColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_SubAltColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_SubAltColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_SubAltColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no allowed-value list; the setter stores whatever SetField leaves in
        ''' objValue.
        ''' </summary>
        Public Property PIII_AltriCondominio() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AltriCondominioColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AltriCondominioColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AltriCondominioColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AltriCondominioColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Held as a String, not a DateTime. The getter does no date parsing and the setter does no
        ''' format check, so any text passes through unchanged apart from what SetField does.
        ''' </summary>
        Public Property PIII_ConData() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConDataColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_ConDataColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_ConDataColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConDataColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort. Only the setter restricts the range; the getter
        ''' returns whatever the helper makes of the stored cell, even a value outside the setter's
        ''' list.
        ''' </summary>
        Public Property PIII_ConSerie() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConSerieColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.PIII_ConSerieColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' The check is a plain substring search on the list text, not a split into items.
                ' A Short prints as digits with an optional minus sign, so it passes only if that
                ' digit run appears in the list. For example, 5 gives "5" and is accepted, while
                ' 12 gives "12", which is not in the text, so it is rejected. In a single-line If,
                ' both MsgBox and Return after the colon belong to the Then branch. A rejected
                ' value raises no exception, so the caller cannot tell it was dropped, and the old
                ' cell value stays.
                If Not "0|1|2|3|4|5|6|7".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIII_ConSerie della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.PIII_ConSerieColumn
                ' objValue is read only after the check has passed, so a rejected value never causes a
                ' read or a write on the row.
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConSerieColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no numeric check, so comparisons on this value are string comparisons
        ''' and nothing stops non-digit text.
        ''' </summary>
        Public Property PIII_ConNum() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConNumColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_ConNumColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_ConNumColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConNumColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column, same unvalidated pattern as PIII_ConNum.
        ''' </summary>
        Public Property PIII_ConSottoNum() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConSottoNumColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_ConSottoNumColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_ConSottoNumColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConSottoNumColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Set independently of PIII_ConDesUff; changing one of these two properties never updates
        ''' the other.
        ''' </summary>
        Public Property PIII_ConCodComUff() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConCodComUffColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_ConCodComUffColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_ConCodComUffColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConCodComUffColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no validation; nothing here keeps it in step with PIII_ConCodComUff.
        ''' </summary>
        Public Property PIII_ConDesUff() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_ConDesUffColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_ConDesUffColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_ConDesUffColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_ConDesUffColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column, like PIII_ConData: no date parsing or format check on either side.
        ''' </summary>
        Public Property PIII_AccData() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AccDataColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AccDataColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AccDataColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AccDataColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no validation.
        ''' </summary>
        Public Property PIII_AccNum() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AccNumColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AccNumColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AccNumColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AccNumColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Set independently of PIII_AccDesPro; neither setter touches the other column.
        ''' </summary>
        Public Property PIII_AccCodPro() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AccCodProColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AccCodProColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AccCodProColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AccCodProColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no validation, paired only by name with PIII_AccCodPro.
        ''' </summary>
        Public Property PIII_AccDesPro() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AccDesProColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AccDesProColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AccDesProColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AccDesProColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no validation; same getter and setter order as the rest.
        ''' </summary>
        Public Property PIII_AccCodIdContr() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIII_AccCodIdContrColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIII_AccCodIdContrColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIII_AccCodIdContrColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIII_AccCodIdContrColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort; only the setter applies the 0 to 10 list.
        ''' </summary>
        Public Property PIIIC_NRata() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.PIIIC_NRataColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.PIIIC_NRataColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' Substring test over "0" to "10". Example: 10 prints as "10", found in the text,
                ' accepted; 11 prints as "11", not found, rejected with the message box and no
                ' change to the row.
                If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIIIC_NRata della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.PIIIC_NRataColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIIIC_NRataColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no allowed-value list.
        ''' </summary>
        Public Property P58_Meno35() As String
            Get
                Dim col As DataColumn = Me.dt740_011.P58_Meno35Column
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.P58_Meno35Column.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.P58_Meno35Column
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P58_Meno35Column.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column; the getter does not check the value against the setter's list.
        ''' </summary>
        Public Property P59_Rata() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P59_RataColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P59_RataColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' Only 0, 2, 8 and 9 pass. Example: 1 prints as "1", which does not appear in
                ' "0|2|8|9", so it is rejected; 8 is found and stored.
                If Not "0|2|8|9".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P59_Rata della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.P59_RataColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P59_RataColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort, with the widest allowed list in this class.
        ''' </summary>
        Public Property P_Codice() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P_CodiceColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P_CodiceColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' Accepts 0 to 16 and 30 to 33 and rejects the gap between them. Example: 20
                ' prints as "20", which is not a substring of the list, so it is rejected; 33 is
                ' found at the end and accepted.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|30|31|32|33".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_Codice della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.P_CodiceColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P_CodiceColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column whose setter, unlike the other string setters here, checks an allowed list.
        ''' </summary>
        Public Property P_AnnoSez4() As String
            Get
                Dim col As DataColumn = Me.dt740_011.P_AnnoSez4Column
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.P_AnnoSez4Column.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                ' An empty string skips the check, and under Visual Basic string comparison so
                ' does Nothing, so clearing the field is always allowed. Otherwise the value is
                ' wrapped in pipes and searched for, so it must match a whole list item. Example:
                ' "2016" becomes "|2016|" and is found, while "201" becomes "|201|" and is
                ' rejected. The list also holds a four-space item, so "    " (four spaces) is
                ' accepted too.
                If value <> "" AndAlso Not "|    |2008|2015|2016|2017|2018|2019|2020|2021|2022|2023|2024|".Contains("|" & value & "|") Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_AnnoSez4 della tabella 740_011", value)) : Return
                Dim col As DataColumn = Me.dt740_011.P_AnnoSez4Column
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P_AnnoSez4Column.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column; the setter allows only 0 to 3.
        ''' </summary>
        Public Property PCasiPar() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.PCasiParColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.PCasiParColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' Substring test: 2 is found in "0|1|2|3" and stored; 4 prints as "4", which is
                ' absent, so it is rejected.
                If Not "0|1|2|3".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PCasiPar della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.PCasiParColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PCasiParColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column whose setter uses the pipe-wrapped form of the check.
        ''' </summary>
        Public Property PRidRate() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.PRidRateColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.PRidRateColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' The pipe wrapping matters here because 1 is not allowed but "1" occurs inside
                ' "10". Wrapped, 1 becomes "|1|", which is not in "|0|8|9|10|", so it is rejected;
                ' 10 becomes "|10|" and is accepted.
                If Not "|0|8|9|10|".Contains("|" & value.ToString() & "|") Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PRidRate della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.PRidRateColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PRidRateColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Same allowed values as PIIIC_NRata, but the list is a separate literal, so changing one
        ''' setter's list does not change the other.
        ''' </summary>
        Public Property P_NumRata() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P_NumRataColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P_NumRataColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' Substring test over "0" to "10": 7 is accepted, while -1 prints as "-1", which
                ' contains a minus sign absent from the list, so it is rejected.
                If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_NumRata della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.P_NumRataColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P_NumRataColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Text column with no validation.
        ''' </summary>
        Public Property PIV_MaggSisma() As String
            Get
                Dim col As DataColumn = Me.dt740_011.PIV_MaggSismaColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As String = Me.GetFieldString(objValue, Me.dt740_011.PIV_MaggSismaColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As String)
                Dim col As DataColumn = Me.dt740_011.PIV_MaggSismaColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.PIV_MaggSismaColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column; the setter allows 0, 1, 2 and 4.
        ''' </summary>
        Public Property P71Tipologia() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P71TipologiaColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P71TipologiaColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                ' 3 is rejected because "3" is absent from "0|1|2|4"; 4 is found and stored.
                If Not "0|1|2|4".Contains(value.ToString()) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia della tabella 740_011", value.ToString())) : Return
                Dim col As DataColumn = Me.dt740_011.P71TipologiaColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P71TipologiaColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Short column with no range check in the setter, so any Short, negative values included,
        ''' reaches SetField.
        ''' </summary>
        Public Property P71Giorni() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P71GiorniColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P71GiorniColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                Dim col As DataColumn = Me.dt740_011.P71GiorniColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P71GiorniColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Declared Overloads because a read-only variant with the same name takes a Boolean. This
        ''' parameterless form always passes False to GetFieldDec.
        ''' </summary>
        Public Overloads Property P71Perc() As Decimal
            Get
                Dim col As DataColumn = Me.dt740_011.P71PercColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Decimal = Me.GetFieldDec(objValue, Me.dt740_011.P71PercColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Decimal)
                Dim col As DataColumn = Me.dt740_011.P71PercColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P71PercColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Read-only; it performs the same read and write-back as P71Perc but passes the caller's
        ''' flag. P71Perc(False) therefore makes the same helper call as the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property P71Perc(bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dt740_011.P71PercColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Decimal = Me.GetFieldDec(objValue, Me.dt740_011.P71PercColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
        End Property
        ''' <summary>
        ''' Long column read through GetFieldlong. Like P71Perc, it has a Boolean overload, and this
        ''' form always passes False.
        ''' </summary>
        Public Overloads Property P71Canone() As Long
            Get
                Dim col As DataColumn = Me.dt740_011.P71CanoneColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Long = Me.GetFieldlong(objValue, Me.dt740_011.P71CanoneColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Long)
                Dim col As DataColumn = Me.dt740_011.P71CanoneColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P71CanoneColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Same as the parameterless P71Canone except that bolNegative reaches GetFieldlong. Even
        ''' this read-only form can write the cell back when the helper changes objValue.
        ''' </summary>
        Public Overloads ReadOnly Property P71Canone(bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = Me.dt740_011.P71CanoneColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Long = Me.GetFieldlong(objValue, Me.dt740_011.P71CanoneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
        End Property
        ''' <summary>
        ''' Short column with no allowed-value list, so any Short reaches SetField.
        ''' </summary>
        Public Property P72_GG() As Short
            Get
                Dim col As DataColumn = Me.dt740_011.P72_GGColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Short = Me.GetFieldShort(objValue, Me.dt740_011.P72_GGColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Short)
                Dim col As DataColumn = Me.dt740_011.P72_GGColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P72_GGColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
        ''' <summary>
        ''' Decimal column read through GetFieldDec with the flag fixed at False. Unlike P71Perc, it
        ''' has no overload that lets a caller pass True.
        ''' </summary>
        Public Property P72_Ali() As Decimal
            Get
                Dim col As DataColumn = Me.dt740_011.P72_AliColumn
                Dim objValue As Object = Me.Item(col)
                Dim RetVal As Decimal = Me.GetFieldDec(objValue, Me.dt740_011.P72_AliColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(col), objValue) Then Me.Item(col) = objValue
                Return RetVal
            End Get
            Set(value As Decimal)
                Dim col As DataColumn = Me.dt740_011.P72_AliColumn
                Dim objValue As Object = Me.Item(col)
                Me.SetField(objValue, value, Me.dt740_011.P72_AliColumn.ColumnName)
                Me.Item(col) = objValue
            End Set
        End Property
    End Class
End Class

Imports System.ComponentModel

Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each accessor names the same column in three places: the row indexer, the column object
        ''' and its ColumnName. All three must change together, or a read and a write land on
        ''' different cells or are reported under another name.
        ''' </summary>
        Public Property ReddZFUDicuiColl() As Long
            Get
                ' Indexing the row by the DataColumn object skips a lookup by name. The column
                ' must belong to this row's table, or DataRow throws an ArgumentException. The
                ' parameterless read always passes False as the third argument.
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddZFUDicuiCollColumn), Me.dt740_004.ReddZFUDicuiCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes in through SetField rather than straight into the cell, so
                ' whatever SetField does with it applies to every write of this column.
                Me.SetField(Me(Me.dt740_004.ReddZFUDicuiCollColumn), value, Me.dt740_004.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This has the same name as the read-write property and is told apart only by the
        ''' argument. A call with a Boolean resolves here and cannot be assigned to. A call without
        ''' one resolves to the read-write form. Passing False gives the same result as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property ReddZFUDicuiColl(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed on unchanged, so what it does to the amount is decided inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_004.ReddZFUDicuiCollColumn), Me.dt740_004.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicaviRinno() As Long
            Get
                ' Me.dt740_004 is read twice on this line, once for the column that indexes the
                ' row and once for its ColumnName, so both refer to whatever that member holds
                ' when the getter runs.
                Return Me.GetFieldlong(Me(Me.dt740_004.RicaviRinnoColumn), Me.dt740_004.RicaviRinnoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The first argument is the cell's current content read through the row indexer.
                ' SetField therefore receives the value already stored, then the new Long, then
                ' the column name, in that order.
                Me.SetField(Me(Me.dt740_004.RicaviRinnoColumn), value, Me.dt740_004.RicaviRinnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both RicaviRinno forms read the same cell. A value written through the read-write
        ''' property is the value this overload hands to GetFieldlong on the next read.
        ''' </summary>
        Public ReadOnly Property RicaviRinno(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the parameterless getter. The cell content
                ' and the column name passed with it are identical.
                Return Me.GetFieldlong(Me(Me.dt740_004.RicaviRinnoColumn), Me.dt740_004.RicaviRinnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no Boolean overload, since GetFieldString takes no such flag.
        ''' </summary>
        Public Property RegForfSucc() As String
            Get
                ' Me(column) hands over the raw cell, which is DBNull.Value when the column was
                ' never given a value and has no default. Any null handling for this column
                ' therefore happens inside GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_004.RegForfSuccColumn), Me.dt740_004.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing string assigned here is passed on to SetField unchanged. Whether it is
                ' stored as DBNull.Value or as some other value is decided there, not in this
                ' setter.
                Me.SetField(Me(Me.dt740_004.RegForfSuccColumn), value, Me.dt740_004.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only Decimal column in the row. Changing its type means switching
        ''' GetFieldDec, the property type and the setter's value type together.
        ''' </summary>
        Public Property RitBonifici() As Decimal
            Get
                ' GetFieldDec receives the same three arguments in the same order as GetFieldlong.
                ' The Decimal read differs from the Long reads only in the helper called and the
                ' type returned.
                Return Me.GetFieldDec(Me(Me.dt740_004.RitBonificiColumn), Me.dt740_004.RitBonificiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Here value is a Decimal, so SetField gets a Decimal rather than a Long. Keep
                ' this in mind when copying one of the Long accessors.
                Me.SetField(Me(Me.dt740_004.RitBonificiColumn), value, Me.dt740_004.RitBonificiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RitBonifici(True) resolves to this overload and returns a Decimal read from the same
        ''' cell as the read-write RitBonifici.
        ''' </summary>
        Public ReadOnly Property RitBonifici(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag reaches GetFieldDec unchanged, so its effect on this Decimal amount is
                ' decided inside GetFieldDec rather than in GetFieldlong.
                Return Me.GetFieldDec(Me(Me.dt740_004.RitBonificiColumn), Me.dt740_004.RitBonificiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is typed Long, so a fractional amount has to be converted at the caller
        ''' before it reaches this setter. The Decimal column in this class is RitBonifici.
        ''' </summary>
        Public Property AV_ImposteEstereC1() As Long
            Get
                ' The constant False makes this plain read return the same value as
                ' AV_ImposteEstereC1(False).
                Return Me.GetFieldlong(Me(Me.dt740_004.AV_ImposteEstereC1Column), Me.dt740_004.AV_ImposteEstereC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing, for example, row.AV_ImposteEstereC1 = 250 calls SetField with the
                ' cell's current content, 250 as a Long, and the name taken from
                ' AV_ImposteEstereC1Column.
                Me.SetField(Me(Me.dt740_004.AV_ImposteEstereC1Column), value, Me.dt740_004.AV_ImposteEstereC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_ImposteEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is the only caller-controlled input here. The column and its name
                ' are fixed by AV_ImposteEstereC1Column.
                Return Me.GetFieldlong(Me(Me.dt740_004.AV_ImposteEstereC1Column), Me.dt740_004.AV_ImposteEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes and values pair up by their two-digit suffix, VarDimCodNN with VarDimValNN.
        ''' Declaration order plays no part, because each property names its own column.
        ''' </summary>
        Public Property VarDimCod01() As String
            Get
                ' Code properties such as VarDimCod01 are Strings and read through GetFieldString,
                ' which takes no Boolean flag, unlike the Long value properties they pair with.
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod01Column), Me.dt740_004.VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string goes in through SetField like the numeric values, so any handling
                ' SetField applies to writes covers the code columns as well.
                Me.SetField(Me(Me.dt740_004.VarDimCod01Column), value, Me.dt740_004.VarDimCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimCod02 is the first code in declaration order that is immediately followed by its
        ''' value property, VarDimVal02.
        ''' </summary>
        Public Property VarDimCod02() As String
            Get
                ' Pass VarDimCod02Column for both the indexer and ColumnName. Mixing in another
                ' pair's column here would read one cell and report it under another name.
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod02Column), Me.dt740_004.VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod02Column), value, Me.dt740_004.VarDimCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal02 holds the value paired with VarDimCod02. Reading both means two separate
        ''' calls, one to GetFieldString and one to GetFieldlong.
        ''' </summary>
        Public Property VarDimVal02() As Long
            Get
                ' The False argument matches VarDimVal02(False). For example, after VarDimVal02 =
                ' 350 both reads go through GetFieldlong with the same cell content.
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal02Column), Me.dt740_004.VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal02Column), value, Me.dt740_004.VarDimVal02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal02(True) binds here. The code column VarDimCod02 has no flag form to match it.
        ''' </summary>
        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal02Column), Me.dt740_004.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 03 repeats the layout of pair 02: a String code, a Long value and a read-only
        ''' Boolean overload of the value.
        ''' </summary>
        Public Property VarDimCod03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod03Column), Me.dt740_004.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The code string for pair 03 is written with its own column name, so a mistaken
                ' SetField call here would show up under VarDimCod03Column.ColumnName.
                Me.SetField(Me(Me.dt740_004.VarDimCod03Column), value, Me.dt740_004.VarDimCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal03 is the Long partner of VarDimCod03. Its getter passes False like the other
        ''' plain Long getters in this class.
        ''' </summary>
        Public Property VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal03Column), Me.dt740_004.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long goes to SetField along with the value currently in the VarDimVal03
                ' cell.
                Me.SetField(Me(Me.dt740_004.VarDimVal03Column), value, Me.dt740_004.VarDimVal03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload for pair 03 reads the same cell as VarDimVal03 and differs only in the flag
        ''' it forwards.
        ''' </summary>
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal03Column), Me.dt740_004.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 04 follows the same code, value and overload order as pairs 02 and 03.
        ''' </summary>
        Public Property VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod04Column), Me.dt740_004.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod04Column), value, Me.dt740_004.VarDimCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal04 reads and writes only the VarDimVal04 column. Its code is kept separately in
        ''' VarDimCod04.
        ''' </summary>
        Public Property VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal04Column), Me.dt740_004.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal04Column), value, Me.dt740_004.VarDimVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal04(True) and VarDimVal04 read one cell and differ only in the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal04Column), Me.dt740_004.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 05 keeps the String code before the Long value, as the earlier pairs do.
        ''' </summary>
        Public Property VarDimCod05() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod05Column), Me.dt740_004.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod05Column), value, Me.dt740_004.VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning VarDimVal05 = 1200, for example, hands SetField the current cell content, 1200
        ''' and the name from VarDimVal05Column.
        ''' </summary>
        Public Property VarDimVal05() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal05Column), Me.dt740_004.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal05Column), value, Me.dt740_004.VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The pair 05 overload forwards bolNegative unchanged, so pair 05 follows the same rule
        ''' for the flag as the other values.
        ''' </summary>
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal05Column), Me.dt740_004.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 06 uses VarDimCod06Column and VarDimVal06Column. No other accessor in this class
        ''' touches those columns.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod06Column), Me.dt740_004.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod06Column), value, Me.dt740_004.VarDimCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal06 is a Long. A value beyond the Long range cannot be assigned to it without an
        ''' overflow at the caller's conversion.
        ''' </summary>
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal06Column), Me.dt740_004.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal06Column), value, Me.dt740_004.VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The pair 06 overload is read-only, so writing to this column always goes through the
        ''' parameterless VarDimVal06.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal06Column), Me.dt740_004.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 07 is the last numbered pair in declaration order before the run is broken by
        ''' TotSpeRapp after code 08.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod07Column), Me.dt740_004.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod07Column), value, Me.dt740_004.VarDimCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal07 uses GetFieldlong with False, like the values of pairs 02 through 06.
        ''' </summary>
        Public Property VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal07Column), Me.dt740_004.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal07Column), value, Me.dt740_004.VarDimVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading VarDimVal07(False) gives the same result as VarDimVal07.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal07Column), Me.dt740_004.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimCod08 is followed in declaration order by TotSpeRapp rather than by a numbered
        ''' value property.
        ''' </summary>
        Public Property VarDimCod08() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod08Column), Me.dt740_004.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The pair 08 code is written like the other codes, as a String passed to SetField
                ' with its column's name.
                Me.SetField(Me(Me.dt740_004.VarDimCod08Column), value, Me.dt740_004.VarDimCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotSpeRapp sits between the eighth and ninth code only in declaration order. It is bound
        ''' to its own column and is not one of the numbered pairs.
        ''' </summary>
        Public Property TotSpeRapp() As Long
            Get
                ' TotSpeRapp goes through GetFieldlong with False, the same helper and flag as the
                ' numbered Long values.
                Return Me.GetFieldlong(Me(Me.dt740_004.TotSpeRappColumn), Me.dt740_004.TotSpeRappColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long written here lands in TotSpeRappColumn only. No numbered code or value
                ' is changed by this setter.
                Me.SetField(Me(Me.dt740_004.TotSpeRappColumn), value, Me.dt740_004.TotSpeRappColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotSpeRapp has the same read-only Boolean overload as the numbered values, so
        ''' TotSpeRapp(True) compiles and reads this cell.
        ''' </summary>
        Public ReadOnly Property TotSpeRapp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.TotSpeRappColumn), Me.dt740_004.TotSpeRappColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbered run resumes with pair 09, in the same code, value and overload layout as
        ''' before TotSpeRapp.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod09Column), Me.dt740_004.VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod09Column), value, Me.dt740_004.VarDimCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal09 pairs with VarDimCod09 by its suffix, not by sitting directly after
        ''' TotSpeRapp.
        ''' </summary>
        Public Property VarDimVal09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal09Column), Me.dt740_004.VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal09Column), value, Me.dt740_004.VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The pair 09 overload forwards the flag like the others and reads the VarDimVal09 cell.
        ''' </summary>
        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal09Column), Me.dt740_004.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 10 keeps the String code, Long value and read-only overload, in that order.
        ''' </summary>
        Public Property VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod10Column), Me.dt740_004.VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod10Column), value, Me.dt740_004.VarDimCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal10 reads with False, matching VarDimVal10(False).
        ''' </summary>
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal10Column), Me.dt740_004.VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal10Column), value, Me.dt740_004.VarDimVal10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal10(True) resolves here. Assignment must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal10Column), Me.dt740_004.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 11 uses VarDimCod11Column and VarDimVal11Column, which no other accessor in this
        ''' class references.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod11Column), Me.dt740_004.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod11Column), value, Me.dt740_004.VarDimCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal11 is written through SetField with its current cell content and the
        ''' VarDimVal11 column name.
        ''' </summary>
        Public Property VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal11Column), Me.dt740_004.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_004.VarDimVal11Column), value, Me.dt740_004.VarDimVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The pair 11 overload reads the same cell as VarDimVal11.
        ''' </summary>
        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal11Column), Me.dt740_004.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimCod12 is the highest-numbered code in this class.
        ''' </summary>
        Public Property VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarDimCod12Column), Me.dt740_004.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_004.VarDimCod12Column), value, Me.dt740_004.VarDimCod12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal12 is the last accessor in the row class. Its getter passes False like the
        ''' other plain Long getters here.
        ''' </summary>
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarDimVal12Column), Me.dt740_004.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The final setter has the same shape as the others: current cell content, the new
                ' Long, then the column name.
                Me.SetField(Me(Me.dt740_004.VarDimVal12Column), value, Me.dt740_004.VarDimVal12Column.ColumnName)
            End Set
        End Property

    End Class

End Class

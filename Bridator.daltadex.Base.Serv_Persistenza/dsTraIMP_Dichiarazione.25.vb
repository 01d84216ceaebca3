Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each amount column has two forms. The read/write property with no arguments always reads
        ''' with the sign flag False. The read-only overload taking bolNegative hands the caller's
        ''' flag to the same getter. Every column below follows this pattern.
        ''' </summary>
        Public Property RedPartAltroMin() As Long
            Get
                ' The column is used twice: once through the row indexer to get the cell value,
                ' and once for the name passed to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RedPartAltroMinColumn), Me.dtIMP_072.RedPartAltroMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands SetField three things: the cell's current content read through
                ' the row indexer, the new Value, and the column name. Nothing here checks the
                ' range or sign, so zero, negative and large Long values all reach SetField
                ' unchanged.
                Me.SetField(Me(Me.dtIMP_072.RedPartAltroMinColumn), Value, Me.dtIMP_072.RedPartAltroMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so writes go only through the argument-less property above.
        ''' </summary>
        Public ReadOnly Property RedPartAltroMin(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative = False this overload returns exactly what the plain getter
                ' returns, because both make the same GetFieldlong call. Only GetFieldlong decides
                ' what True changes.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RedPartAltroMinColumn), Me.dtIMP_072.RedPartAltroMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c1, ReddPart_c2, ReddPart_c3 and ReddPart_TOT are four separate columns. No
        ''' accessor here adds the parts into the total. Setting c1 = 100 and c2 = 50 leaves
        ''' ReddPart_TOT holding whatever it held before.
        ''' </summary>
        Public Property ReddPart_c1() As Long
            Get
                ' Both arguments must name the same column. A copied block that updates only one
                ' of them would pass the cell of one column with the name of another.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c1Column), Me.dtIMP_072.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes straight to SetField with no validation. Unlike Situazione, an
                ' unexpected amount is stored rather than rejected.
                Me.SetField(Me(Me.dtIMP_072.ReddPart_c1Column), Value, Me.dtIMP_072.ReddPart_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks the overload by its argument list. row.ReddPart_c1 resolves to the
        ''' read/write property above, and row.ReddPart_c1(True) resolves to this read-only one.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c1Column), Me.dtIMP_072.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Apart from the column it names, this is identical to ReddPart_c1. A new column can be
        ''' added by copying one pair and changing every column reference in it.
        ''' </summary>
        Public Property ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c2Column), Me.dtIMP_072.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing c2 does not touch ReddPart_TOT or the other parts. Each setter writes
                ' only its own cell.
                Me.SetField(Me(Me.dtIMP_072.ReddPart_c2Column), Value, Me.dtIMP_072.ReddPart_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c2Column), Me.dtIMP_072.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the third income part. Like the first two, it is never combined with the others
        ''' inside this class.
        ''' </summary>
        Public Property ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c3Column), Me.dtIMP_072.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The stored value is taken as given. A caller that keeps ReddPart_TOT as the sum
                ' of the parts must update the total itself after changing this one.
                Me.SetField(Me(Me.dtIMP_072.ReddPart_c3Column), Value, Me.dtIMP_072.ReddPart_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_c3Column), Me.dtIMP_072.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_TOT is an ordinary stored column, not a computed property. Reading it returns
        ''' the last value written, whether or not that equals c1 + c2 + c3.
        ''' </summary>
        Public Property ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_TOTColumn), Me.dtIMP_072.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning the total never redistributes anything into the part columns.
                Me.SetField(Me(Me.dtIMP_072.ReddPart_TOTColumn), Value, Me.dtIMP_072.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddPart_TOTColumn), Me.dtIMP_072.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The loss group has two parts and a total, one part fewer than the income group above.
        ''' </summary>
        Public Property PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_c1Column), Me.dtIMP_072.PerdPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.PerdPart_c1Column), Value, Me.dtIMP_072.PerdPart_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_c1Column), Me.dtIMP_072.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second and last loss part. Its setter and getters mirror PerdPart_c1 on a
        ''' different column.
        ''' </summary>
        Public Property PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_c2Column), Me.dtIMP_072.PerdPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.PerdPart_c2Column), Value, Me.dtIMP_072.PerdPart_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_c2Column), Me.dtIMP_072.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_TOT is independent of PerdPart_c1 and PerdPart_c2. For example, with c1 = 30
        ''' and c2 = 20 it still reads whatever was last assigned to it, not 50.
        ''' </summary>
        Public Property PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_TOTColumn), Me.dtIMP_072.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.PerdPart_TOTColumn), Value, Me.dtIMP_072.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading the total with the flag set goes through the same GetFieldlong path as every
        ''' other amount.
        ''' </summary>
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerdPart_TOTColumn), Me.dtIMP_072.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeNoComp stands alone and has no part or total columns linked to it here.
        ''' </summary>
        Public Property PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerditeNoCompColumn), Me.dtIMP_072.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.PerditeNoCompColumn), Value, Me.dtIMP_072.PerditeNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PerditeNoCompColumn), Me.dtIMP_072.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddLordo_c2 is read and written like the other Long amounts, with no link to the
        ''' ReddPart or PerdPart columns.
        ''' </summary>
        Public Property ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddLordo_c2Column), Me.dtIMP_072.ReddLordo_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ReddLordo_c2Column), Value, Me.dtIMP_072.ReddLordo_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddLordo_c2Column), Me.dtIMP_072.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 form a pair with no total column in this group.
        ''' </summary>
        Public Property ErogLib_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ErogLib_c1Column), Me.dtIMP_072.ErogLib_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ErogLib_c1Column), Value, Me.dtIMP_072.ErogLib_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ErogLib_c1Column), Me.dtIMP_072.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing ErogLib_c2 leaves ErogLib_c1 as it was.
        ''' </summary>
        Public Property ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ErogLib_c2Column), Me.dtIMP_072.ErogLib_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ErogLib_c2Column), Value, Me.dtIMP_072.ErogLib_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ErogLib_c2Column), Me.dtIMP_072.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reddito is stored, not derived. Nothing here computes it from the income, loss or
        ''' disbursement columns, so it changes only when it is assigned.
        ''' </summary>
        Public Property Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RedditoColumn), Me.dtIMP_072.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.RedditoColumn), Value, Me.dtIMP_072.RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RedditoColumn), Me.dtIMP_072.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The withholding amounts from here to RitBonifici are Decimal and read through
        ''' GetFieldDec. The income, loss and disbursement columns are Long.
        ''' </summary>
        Public Property RitPrecC1() As Decimal
            Get
                ' The Decimal getters pass the same three arguments as the Long ones: the cell,
                ' the column name and the sign flag. The only difference is that they call
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitPrecC1Column), Me.dtIMP_072.RitPrecC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Because Value is Decimal, a fractional amount such as 100.40 reaches SetField
                ' with its fraction. The fraction is lost only when the amount is later moved into
                ' a Long column such as TotRitenuteC1.
                Me.SetField(Me(Me.dtIMP_072.RitPrecC1Column), Value, Me.dtIMP_072.RitPrecC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitPrecC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitPrecC1Column), Me.dtIMP_072.RitPrecC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second of the four Decimal withholding columns, and it works the same way as
        ''' RitPrecC1.
        ''' </summary>
        Public Property RitProvC1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitProvC1Column), Me.dtIMP_072.RitProvC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtIMP_072.RitProvC1Column), Value, Me.dtIMP_072.RitProvC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitProvC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitProvC1Column), Me.dtIMP_072.RitProvC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the third Decimal withholding column. Its value is independent of the others.
        ''' </summary>
        Public Property RitAttC1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitAttC1Column), Me.dtIMP_072.RitAttC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtIMP_072.RitAttC1Column), Value, Me.dtIMP_072.RitAttC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitAttC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitAttC1Column), Me.dtIMP_072.RitAttC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RitBonifici is the last Decimal column before the Long total.
        ''' </summary>
        Public Property RitBonifici() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitBonificiColumn), Me.dtIMP_072.RitBonificiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtIMP_072.RitBonificiColumn), Value, Me.dtIMP_072.RitBonificiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitBonifici(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last GetFieldDec call in the class. Every amount after it is read
                ' with GetFieldlong.
                Return Me.GetFieldDec(Me(Me.dtIMP_072.RitBonificiColumn), Me.dtIMP_072.RitBonificiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRitenuteC1 is Long, although the withholding amounts above it are Decimal. A Decimal
        ''' value assigned here loses its fraction. For example, 100.40 + 50.30 = 150.70 is stored
        ''' as 151, because Visual Basic's conversion to Long rounds to the nearest whole number.
        ''' </summary>
        Public Property TotRitenuteC1() As Long
            Get
                ' TotRitenuteC1 is not summed here from RitPrecC1, RitProvC1, RitAttC1 or
                ' RitBonifici. It returns only what a caller stored.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.TotRitenuteC1Column), Me.dtIMP_072.TotRitenuteC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter accepts only Long, so any rounding of the Decimal withholdings
                ' happens before this call, in the caller's conversion.
                Me.SetField(Me(Me.dtIMP_072.TotRitenuteC1Column), Value, Me.dtIMP_072.TotRitenuteC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRitenuteC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.TotRitenuteC1Column), Me.dtIMP_072.TotRitenuteC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddTrust_c1 to ReddTrust_c3 are three columns with no total column among them, unlike
        ''' the ReddPart group.
        ''' </summary>
        Public Property ReddTrust_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c1Column), Me.dtIMP_072.ReddTrust_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ReddTrust_c1Column), Value, Me.dtIMP_072.ReddTrust_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTrust_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c1Column), Me.dtIMP_072.ReddTrust_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a second independent trust column with the standard plain and flagged accessors.
        ''' </summary>
        Public Property ReddTrust_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c2Column), Me.dtIMP_072.ReddTrust_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ReddTrust_c2Column), Value, Me.dtIMP_072.ReddTrust_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTrust_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c2Column), Me.dtIMP_072.ReddTrust_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last Long amount in the class. The property after it is the Short Situazione
        ''' code.
        ''' </summary>
        Public Property ReddTrust_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c3Column), Me.dtIMP_072.ReddTrust_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIMP_072.ReddTrust_c3Column), Value, Me.dtIMP_072.ReddTrust_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTrust_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flagged overload. Situazione, which follows, has only the plain
                ' property.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddTrust_c3Column), Me.dtIMP_072.ReddTrust_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Situazione is a Short code, not an amount. It has no bolNegative overload.
        ''' </summary>
        Public Property Situazione() As Short
            Get
                ' Unlike the amount getters, GetFieldShort receives only the cell and the column
                ' name, with no sign flag.
                Return Me.GetFieldShort(Me(Me.dtIMP_072.SituazioneColumn), Me.dtIMP_072.SituazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed codes 0, 1, 2 and 3 are kept as one pipe-separated string.
                Dim sel As String = "0|1|2|3"
                ' This tests whether the value's text is a substring of the list; the list is not
                ' split on the pipes. It still accepts exactly the four codes. "1" and "3" occur
                ' in "0|1|2|3", but "12", "10" and "-1" do not. If codes are added, check that the
                ' text of a rejected value does not appear inside the string by chance.
                If Not sel.Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and stops the setter there. No
                    ' exception is thrown, and the column keeps its previous value. Callers cannot
                    ' tell from the assignment that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situazione della tabella IMP_072", Value.ToString()))
                Else
                    ' Only a code that passed the check above reaches the row.
                    Me.SetField(Me(Me.dtIMP_072.SituazioneColumn), Value, Me.dtIMP_072.SituazioneColumn.ColumnName)
                End If
            End Set
        End Property

    End Class
End Class

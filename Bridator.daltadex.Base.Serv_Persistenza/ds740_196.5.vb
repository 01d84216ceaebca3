' Gives typed access to the cells of one row of the 740_196 table by extending the nested row
' class with one property per column. Each accessor looks up its column object on dt740_196 and
' reads the cell through the row indexer. Reads go to the inherited GetFieldlong, GetFieldDec or
' GetFieldShort helper, chosen by the property's declared type, and writes go to the generic
' SetField with the matching type argument. Most numeric columns have a second, read-only overload
' that passes a caller-chosen bolNegative flag where the plain getter passes False. Only the
' CalcP10B setter checks its value before writing. Option Strict Off means any narrowing
' conversion between the helpers' results and these property types is checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_196
    Inherits DataSetBase


    Partial Public Class _740_196Row
        Inherits DataRowBase

        ''' <summary>
        ''' P10Det shows the pattern most columns follow: a read/write property that always passes
        ''' False as the flag, plus a read-only overload of the same name that lets the caller
        ''' choose it. All three column references inside an accessor must name the same column, or
        ''' a read or write would touch one cell under another column's name.
        ''' </summary>
        Public Property P10Det() As Int64
            Get
                ' The helper receives both the current cell value, taken from the row indexer
                ' keyed by the column object, and the column's name, so it never has to look the
                ' column up itself.
                Return Me.GetFieldlong(Me(Me.dt740_196.P10DetColumn), Me.dt740_196.P10DetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Of Int64 fixes the type SetField writes, so a caller assigning a Decimal to this
                ' property has it converted to Int64 before the call. For example, 12.5D becomes
                ' 12 and 13.5D becomes 14, because VB rounds half to even.
                Me.SetField(Of Int64)(Me(Me.dt740_196.P10DetColumn), value, Me.dt740_196.P10DetColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets properties be overloaded by parameter list, so row.P10Det and row.P10Det(True)
        ''' both compile and read the same cell; only the flag handed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property P10Det(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10DetColumn), Me.dt740_196.P10DetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal columns follow the same shape as the Int64 ones but read through GetFieldDec.
        ''' Keeping the declared type and the helper in step matters, since the helper is what turns
        ''' the raw cell into the property's type.
        ''' </summary>
        Public Property P10BIntPagati() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BIntPagatiColumn), Me.dt740_196.P10BIntPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BIntPagatiColumn), value, Me.dt740_196.P10BIntPagatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BIntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BIntPagatiColumn), Me.dt740_196.P10BIntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The cell value is read again on every access and nothing is cached on the row, so a
        ''' change made directly through the row indexer shows up here at once.
        ''' </summary>
        Public Property P10BCapMuto() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapMutoColumn), Me.dt740_196.P10BCapMutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BCapMutoColumn), value, Me.dt740_196.P10BCapMutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BCapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapMutoColumn), Me.dt740_196.P10BCapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P10BSpRistr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BSpRistrColumn), Me.dt740_196.P10BSpRistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BSpRistrColumn), value, Me.dt740_196.P10BSpRistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BSpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BSpRistrColumn), Me.dt740_196.P10BSpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When adding a column, copy a whole pair like this one. Both the plain property and the
        ''' overload must point at the same ...Column member for the plain form and the flagged form
        ''' to agree.
        ''' </summary>
        Public Property P10BSpAnniPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BSpAnniPrecColumn), Me.dt740_196.P10BSpAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BSpAnniPrecColumn), value, Me.dt740_196.P10BSpAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BSpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BSpAnniPrecColumn), Me.dt740_196.P10BSpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P10BCapRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapRimbColumn), Me.dt740_196.P10BCapRimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BCapRimbColumn), value, Me.dt740_196.P10BCapRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BCapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapRimbColumn), Me.dt740_196.P10BCapRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes only this column. Nothing here recomputes related columns, such as the
        ''' P10B total or calculated values, so any such calculation lies with the caller.
        ''' </summary>
        Public Property P10BCapNewMutuo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapNewMutuoColumn), Me.dt740_196.P10BCapNewMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BCapNewMutuoColumn), value, Me.dt740_196.P10BCapNewMutuoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BCapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BCapNewMutuoColumn), Me.dt740_196.P10BCapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read with False, this gives the same result as P10BOneri(False) from the overload below.
        ''' </summary>
        Public Property P10BOneri() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BOneriColumn), Me.dt740_196.P10BOneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BOneriColumn), value, Me.dt740_196.P10BOneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BOneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BOneriColumn), Me.dt740_196.P10BOneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcP10B has no flagged overload, and its getter calls GetFieldShort, which takes no
        ''' flag at all.
        ''' </summary>
        Public Property CalcP10B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_196.CalcP10BColumn), Me.dt740_196.CalcP10BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed values are kept as one pipe-separated string rather than a list, so
                ' the check below is a plain substring test.
                Dim strListaValoriAmmessi As String = "0|1"
                ' Contains looks for the value's text inside "0|1". For a Short, the only texts
                ' that appear there are "0" and "1". A value of 1 passes, while 2, 10 or -1 fail
                ' because "2", "10" and "-1" do not occur in the string.
                If Not strListaValoriAmmessi.Contains(value.ToString) Then
                    ' A rejected value raises no exception. A message box is shown, nothing is
                    ' written, and the cell keeps its previous value, so code that sets this
                    ' property without a user present will block on the dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcP10B della tabella 740_196", value.ToString))
                Else
                    ' This line is reached only for 0 or 1, so the cell holds one of those two
                    ' values as long as every write goes through this property.
                    Me.SetField(Of Short)(Me(Me.dt740_196.CalcP10BColumn), value, Me.dt740_196.CalcP10BColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' P10BTotInt is a stored Decimal like any other. The getter reads whatever was last
        ''' written and does not add up the other P10B amounts.
        ''' </summary>
        Public Property P10BTotInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BTotIntColumn), Me.dt740_196.P10BTotIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BTotIntColumn), value, Me.dt740_196.P10BTotIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BTotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BTotIntColumn), Me.dt740_196.P10BTotIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The pair uses the usual Decimal pattern. Any scale the value carries, for example a rate
        ''' held as 19 or as 0.19, depends on whoever writes it, since the setter applies no check.
        ''' </summary>
        Public Property P10BAli() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BAliColumn), Me.dt740_196.P10BAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P10BAliColumn), value, Me.dt740_196.P10BAliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10BAliColumn), Me.dt740_196.P10BAliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P10BCalc is declared Int64 even though the amounts it sits among are Decimal. Assigning
        ''' one of those amounts to it drops the fraction through VB's round-half-to-even
        ''' conversion.
        ''' </summary>
        Public Property P10BCalc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10BCalcColumn), Me.dt740_196.P10BCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P10BCalcColumn), value, Me.dt740_196.P10BCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10BCalcColumn), Me.dt740_196.P10BCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pair shape as P10Det, reading through GetFieldlong.
        ''' </summary>
        Public Property P10BDet() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10BDetColumn), Me.dt740_196.P10BDetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P10BDetColumn), value, Me.dt740_196.P10BDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10BDet(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10BDetColumn), Me.dt740_196.P10BDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P10_NumIns is a Short like CalcP10B but has no allowed-value list, so any Short from
        ''' -32768 to 32767 is written as given. It also has no flagged overload.
        ''' </summary>
        Public Property P10_NumIns() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_196.P10_NumInsColumn), Me.dt740_196.P10_NumInsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_196.P10_NumInsColumn), value, Me.dt740_196.P10_NumInsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P11RK reads and writes through the Int64 helpers, like the other ...Det and
        ''' ...ImportoDetr columns.
        ''' </summary>
        Public Property P11RK() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P11RKColumn), Me.dt740_196.P11RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P11RKColumn), value, Me.dt740_196.P11RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P11RK(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P11RKColumn), Me.dt740_196.P11RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Columns P36, P38 and P39 each pair a Decimal amount with an Int64 ImportoDetr. The
        ''' amount keeps its fractional digits, while the deduction column holds whole numbers only.
        ''' </summary>
        Public Property P36PremiV() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P36PremiVColumn), Me.dt740_196.P36PremiVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P36PremiVColumn), value, Me.dt740_196.P36PremiVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P36PremiV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P36PremiVColumn), Me.dt740_196.P36PremiVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Storing a computed deduction here converts it to Int64 on assignment. For example,
        ''' 190.5D stored here becomes 190, and 191.5D becomes 192.
        ''' </summary>
        Public Property P36ImportoDetr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P36ImportoDetrColumn), Me.dt740_196.P36ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P36ImportoDetrColumn), value, Me.dt740_196.P36ImportoDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P36ImportoDetr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P36ImportoDetrColumn), Me.dt740_196.P36ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pair as P36PremiV, pointed at the P38PremiD column.
        ''' </summary>
        Public Property P38PremiD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P38PremiDColumn), Me.dt740_196.P38PremiDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P38PremiDColumn), value, Me.dt740_196.P38PremiDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P38PremiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P38PremiDColumn), Me.dt740_196.P38PremiDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pair as P36ImportoDetr. A fractional value assigned here is rounded to a
        ''' whole number on the way in.
        ''' </summary>
        Public Property P38ImportoDetr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P38ImportoDetrColumn), Me.dt740_196.P38ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P38ImportoDetrColumn), value, Me.dt740_196.P38ImportoDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P38ImportoDetr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P38ImportoDetrColumn), Me.dt740_196.P38ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pair as P36PremiV, pointed at the P39PremiR column.
        ''' </summary>
        Public Property P39PremiR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P39PremiRColumn), Me.dt740_196.P39PremiRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P39PremiRColumn), value, Me.dt740_196.P39PremiRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P39PremiR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P39PremiRColumn), Me.dt740_196.P39PremiRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pair again. A Decimal result assigned here is rounded half to even before
        ''' SetField sees it.
        ''' </summary>
        Public Property P39ImportoDetr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P39ImportoDetrColumn), Me.dt740_196.P39ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_196.P39ImportoDetrColumn), value, Me.dt740_196.P39ImportoDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P39ImportoDetr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P39ImportoDetrColumn), Me.dt740_196.P39ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P14Spese follows the ordinary Decimal pattern; its setter takes any Decimal, including
        ''' zero and negative values.
        ''' </summary>
        Public Property P14Spese() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P14SpeseColumn), Me.dt740_196.P14SpeseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P14SpeseColumn), value, Me.dt740_196.P14SpeseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14Spese(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P14SpeseColumn), Me.dt740_196.P14SpeseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P14Aliq is the last accessor pair. Its overload, like every other overload in this
        ''' class, only forwards the caller's flag to GetFieldDec and never writes the cell.
        ''' </summary>
        Public Property P14Aliq() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P14AliqColumn), Me.dt740_196.P14AliqColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_196.P14AliqColumn), value, Me.dt740_196.P14AliqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14Aliq(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P14AliqColumn), Me.dt740_196.P14AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

' Exposes each column of the 740_009 table row as a typed property, so callers read and write row
' data by name and .NET type instead of raw column lookups. Every accessor gets its column from
' the row's dt740_009 table object, indexes the row with it, and hands the raw value plus the
' column name to a helper inherited from DataRowBase. Reads go through GetFieldlong, GetFieldDec,
' GetFieldShort or GetFieldString, and writes go through SetField. Most numeric columns come in
' pairs: a read/write property that always passes False as bolNegative, and a read-only overload
' that forwards the caller's flag. The only setter that checks its input is P59_NRata, which
' refuses values outside a fixed list.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase

#Region "   Strutture Aggiuntive"
#End Region 'Strutture Aggiuntive
    Partial Public Class _740_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column exists only in the flagged form: there is no parameterless overload and no
        ''' setter. The typed row API here cannot assign it, and callers must always choose a
        ''' bolNegative value.
        ''' </summary>
        Public ReadOnly Property P58_SpeseCalc(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is passed through unchanged to GetFieldlong; how it affects the
                ' returned value is decided there, not in this class.
                Return GetFieldlong(Me(Me.dt740_009.P58_SpeseCalcColumn), Me.dt740_009.P58_SpeseCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column read through GetFieldString, which takes no bolNegative flag, so unlike the
        ''' numeric columns it has only this single form.
        ''' </summary>
        Public Property P58_35Anni() As String
            Get
                Return GetFieldString(Me(Me.dt740_009.P58_35AnniColumn), Me.dt740_009.P58_35AnniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The column name travels with the value so SetField knows which field is being
                ' written; every setter in this class follows the same pattern.
                SetField(Me(Me.dt740_009.P58_35AnniColumn), value, Me.dt740_009.P58_35AnniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form hard-codes False for bolNegative, and the overload below with the
        ''' same name reads the column with a caller-chosen flag. VB picks between them by whether
        ''' an argument is supplied.
        ''' </summary>
        Public Property P58_SpeArredo() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P58_SpeArredoColumn), Me.dt740_009.P58_SpeArredoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P58_SpeArredoColumn), value, Me.dt740_009.P58_SpeArredoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only: writes always go through the parameterless property above, so both forms read
        ''' the same P58_SpeArredoColumn.
        ''' </summary>
        Public ReadOnly Property P58_SpeArredo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P58_SpeArredoColumn), Me.dt740_009.P58_SpeArredoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal columns use GetFieldDec instead of GetFieldlong but keep the same pairing:
        ''' read/write with False, read-only with the caller's flag.
        ''' </summary>
        Public Property P58_Perc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P58_PercColumn), Me.dt740_009.P58_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_009.P58_PercColumn), value, Me.dt740_009.P58_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P58_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P58_PercColumn), Me.dt740_009.P58_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored and read as Decimal like P58_Perc, so fractional amounts are kept, while the
        ''' neighbouring E58 and P59 amounts are read as Int64.
        ''' </summary>
        Public Property P58_Importo() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P58_ImportoColumn), Me.dt740_009.P58_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_009.P58_ImportoColumn), value, Me.dt740_009.P58_ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P58_Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_009.P58_ImportoColumn), Me.dt740_009.P58_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate Int64 column with the usual accessor pair; nothing here derives it from the P58
        ''' values, and each accessor touches only its own column.
        ''' </summary>
        Public Property E58_ImpRata() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.E58_ImpRataColumn), Me.dt740_009.E58_ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.E58_ImpRataColumn), value, Me.dt740_009.E58_ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E58_ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.E58_ImpRataColumn), Me.dt740_009.E58_ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Short column in the row, read through GetFieldShort with no bolNegative flag
        ''' and no flagged overload.
        ''' </summary>
        Public Property P59_NRata() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_009.P59_NRataColumn), Me.dt740_009.P59_NRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Allowed values are tested as substrings of the pipe-separated text. Because each
                ' entry is a single digit between separators, exactly 0, 2, 8 and 9 pass. For
                ' example, 8 gives "8", which is found, while 5 gives "5", 10 gives "10" and -2
                ' gives "-2", none of which appear.
                If "0|2|8|9".Contains(value.ToString) = False Then
                    ' A refused value only shows a modal message naming the value and column, and
                    ' the call waits until it is dismissed. No exception is raised and the column
                    ' keeps its previous contents, so the caller gets no signal beyond the dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P59_NRata della tabella 740_009", value.ToString))
                Else
                    ' Reached only for an accepted value, so anything stored through this property
                    ' is one of 0, 2, 8 or 9; SetField receives the Short itself, not its string
                    ' form.
                    SetField(Me(Me.dt740_009.P59_NRataColumn), value, Me.dt740_009.P59_NRataColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int64 amount read with GetFieldlong; the setter passes any Int64 on to SetField without
        ''' checks, including zero or negative values.
        ''' </summary>
        Public Property P59_Importo() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P59_ImportoColumn), Me.dt740_009.P59_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P59_ImportoColumn), value, Me.dt740_009.P59_ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P59_Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P59_ImportoColumn), Me.dt740_009.P59_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E59_ImpRata() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.E59_ImpRataColumn), Me.dt740_009.E59_ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.E59_ImpRataColumn), value, Me.dt740_009.E59_ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E59_ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.E59_ImpRataColumn), Me.dt740_009.E59_ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P59_ImportoRata and P59_Importo are distinct columns. Nothing in these accessors ties
        ''' one to the other, so changing one leaves the other untouched.
        ''' </summary>
        Public Property P59_ImportoRata() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P59_ImportoRataColumn), Me.dt740_009.P59_ImportoRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P59_ImportoRataColumn), value, Me.dt740_009.P59_ImportoRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P59_ImportoRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P59_ImportoRataColumn), Me.dt740_009.P59_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The four P60_TotRate columns, C1 to C4, are independent Int64 columns with identical
        ''' accessor pairs; none is computed from the others in this class.
        ''' </summary>
        Public Property P60_TotRateC1() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC1Column), Me.dt740_009.P60_TotRateC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P60_TotRateC1Column), value, Me.dt740_009.P60_TotRateC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P60_TotRateC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC1Column), Me.dt740_009.P60_TotRateC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P60_TotRateC2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC2Column), Me.dt740_009.P60_TotRateC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P60_TotRateC2Column), value, Me.dt740_009.P60_TotRateC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P60_TotRateC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC2Column), Me.dt740_009.P60_TotRateC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P60_TotRateC3() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC3Column), Me.dt740_009.P60_TotRateC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P60_TotRateC3Column), value, Me.dt740_009.P60_TotRateC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P60_TotRateC3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC3Column), Me.dt740_009.P60_TotRateC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P60_TotRateC4() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC4Column), Me.dt740_009.P60_TotRateC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P60_TotRateC4Column), value, Me.dt740_009.P60_TotRateC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P60_TotRateC4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P60_TotRateC4Column), Me.dt740_009.P60_TotRateC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same paired Int64 pattern; the value is read and written as stored, with no range check
        ''' in the setter.
        ''' </summary>
        Public Property NumIns_SezIV() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.NumIns_SezIVColumn), Me.dt740_009.NumIns_SezIVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.NumIns_SezIVColumn), value, Me.dt740_009.NumIns_SezIVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumIns_SezIV(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.NumIns_SezIVColumn), Me.dt740_009.NumIns_SezIVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The P65Rata columns, one per numeric suffix from 50 to 110, share this Int64 accessor
        ''' shape, each bound to its own column object on dt740_009.
        ''' </summary>
        Public Property P65Rata50() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata50Column), Me.dt740_009.P65Rata50Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata50Column), value, Me.dt740_009.P65Rata50Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata50(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata50Column), Me.dt740_009.P65Rata50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata55() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata55Column), Me.dt740_009.P65Rata55Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata55Column), value, Me.dt740_009.P65Rata55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata55(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata55Column), Me.dt740_009.P65Rata55Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata65() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata65Column), Me.dt740_009.P65Rata65Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata65Column), value, Me.dt740_009.P65Rata65Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata65(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata65Column), Me.dt740_009.P65Rata65Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata70() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata70Column), Me.dt740_009.P65Rata70Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata70Column), value, Me.dt740_009.P65Rata70Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata70(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata70Column), Me.dt740_009.P65Rata70Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata75() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata75Column), Me.dt740_009.P65Rata75Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata75Column), value, Me.dt740_009.P65Rata75Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata75(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata75Column), Me.dt740_009.P65Rata75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata80() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata80Column), Me.dt740_009.P65Rata80Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata80Column), value, Me.dt740_009.P65Rata80Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata80(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata80Column), Me.dt740_009.P65Rata80Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata85() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata85Column), Me.dt740_009.P65Rata85Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata85Column), value, Me.dt740_009.P65Rata85Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata85(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata85Column), Me.dt740_009.P65Rata85Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata90() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata90Column), Me.dt740_009.P65Rata90Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata90Column), value, Me.dt740_009.P65Rata90Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P65Rata90(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata90Column), Me.dt740_009.P65Rata90Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other P65Rata columns, this one has only the parameterless read/write form.
        ''' Reading it always passes False for bolNegative, and there is no flagged overload to
        ''' call.
        ''' </summary>
        Public Property P65Rata110() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_009.P65Rata110Column), Me.dt740_009.P65Rata110Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_009.P65Rata110Column), value, Me.dt740_009.P65Rata110Column.ColumnName)
            End Set
        End Property

    End Class 'ds740_009._740_009Row

End Class 'ds740_009

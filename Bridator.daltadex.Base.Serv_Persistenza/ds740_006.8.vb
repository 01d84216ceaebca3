Option Strict Off
Option Explicit On

Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every field in this row follows the same pattern: a read-write Long property plus a
        ''' ReadOnly overload that takes bolNegative. Keep both forms in step when adding or
        ''' renaming a column.
        ''' </summary>
        Public Property SpeAlb() As Long
            Get
                ' The parameterless read always passes False for the flag, so SpeAlb and
                ' SpeAlb(False) return the same value. The cell and the name passed on both come
                ' from the same column object, so renaming the column in the table keeps them
                ' matched.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeAlbColumn), Me.dt740_006.SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off, a Double or Decimal assigned here is narrowed to Long
                ' implicitly. The rounding goes to the nearest even number, so 2.5 becomes 2 and
                ' 3.5 becomes 4. A value outside the Long range throws an OverflowException before
                ' SetField is reached.
                Me.SetField(Me.Item(Me.dt740_006.SpeAlbColumn), Value, Me.dt740_006.SpeAlbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload lets the caller choose the negative-handling flag. It is ReadOnly, so
        ''' SpeAlb(True) = x does not compile, and writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed through unchanged, and GetFieldlong decides what True does
                ' to the value. DataRow.Item throws an ArgumentException if the column belongs to
                ' a different table than this row.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeAlbColumn), Me.dt740_006.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _c1 and _c2 fields are separate columns, and each property pair reaches only its own
        ''' column.
        ''' </summary>
        Public Property SpeseRapp_c1() As Long
            Get
                ' Me.Item is the same default indexer that the MinusvTOT group reaches through
                ' Me(...), so the two spellings read the same cell.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseRapp_c1Column), Me.dt740_006.SpeseRapp_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Option Strict is Off in this source file, so SetField can be called here without
                ' a type argument and with the Object returned by Me.Item. If SetField is generic,
                ' its type argument is inferred from Value, which is Long.
                Me.SetField(Me.Item(Me.dt740_006.SpeseRapp_c1Column), Value, Me.dt740_006.SpeseRapp_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseRapp_c1Column), Me.dt740_006.SpeseRapp_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseRapp_c2() As Long
            Get
                ' Calls go through Me. An override of GetFieldlong or SetField declared in
                ' _740_006Row would therefore be used here, while the MinusvTOT group calls MyBase
                ' and would bypass it.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseRapp_c2Column), Me.dt740_006.SpeseRapp_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SpeseRapp_c2Column), Value, Me.dt740_006.SpeseRapp_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads the value current at the time of the call. Calling it once
                ' with True and once with False on an unchanged row gives two views of one stored
                ' amount.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseRapp_c2Column), Me.dt740_006.SpeseRapp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored in its own column. The getter reads only that column and this row
        ''' adds up no other fields, so writing another property here leaves this value as it was.
        ''' </summary>
        Public Property SpeseTOT() As Long
            Get
                ' Even with SpeseRapp_c1 = 300 and SpeseRapp_c2 = 200 already written, this getter
                ' returns only what SpeseTOTColumn holds. If callers want it to equal their sum of
                ' 500, they must store 500 themselves.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseTOTColumn), Me.dt740_006.SpeseTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter accepts any Long without comparing it with other fields, so SpeseTOT
                ' = 450 is stored as given whatever the _c1 and _c2 columns contain.
                Me.SetField(Me.Item(Me.dt740_006.SpeseTOTColumn), Value, Me.dt740_006.SpeseTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off, if GetFieldlong returns a wider type or Object, the
                ' Return converts it to Long at run time. An out-of-range value then throws
                ' OverflowException here rather than failing at compile time.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeseTOTColumn), Me.dt740_006.SpeseTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpManutenzione() As Long
            Get
                ' Each read goes back to the row cell. Nothing is cached, so a change made through
                ' the DataTable or another reference to this row is seen on the next access.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpManutenzioneColumn), Me.dt740_006.SpManutenzioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me.Item is evaluated before SetField is entered. On a Deleted row that read
                ' throws DeletedRowInaccessibleException, and no write is attempted.
                Me.SetField(Me.Item(Me.dt740_006.SpManutenzioneColumn), Value, Me.dt740_006.SpManutenzioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpManutenzione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpManutenzioneColumn), Me.dt740_006.SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art105_c1() As Long
            Get
                ' While the row is in an edit begun by BeginEdit, Me.Item returns the proposed
                ' value, so this getter sees assignments made since BeginEdit. After CancelEdit it
                ' returns the earlier current value again.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.Art105_c1Column), Me.dt740_006.Art105_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.Art105_c1Column), Value, Me.dt740_006.Art105_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Art105_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.Art105_c1Column), Me.dt740_006.Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art106_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.Art106_c2Column), Me.dt740_006.Art106_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.Art106_c2Column), Value, Me.dt740_006.Art106_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Art106_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.Art106_c2Column), Me.dt740_006.Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriAccSval() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.AltriAccSvalColumn), Me.dt740_006.AltriAccSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.AltriAccSvalColumn), Value, Me.dt740_006.AltriAccSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriAccSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.AltriAccSvalColumn), Me.dt740_006.AltriAccSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like SpeseTOT, this total is read from and written to its own column, not computed from
        ''' the other fields in this row.
        ''' </summary>
        Public Property AccSvalTOT() As Long
            Get
                ' Whatever Art105_c1, Art106_c2 or AltriAccSval hold, this getter returns only
                ' what was last stored in AccSvalTOTColumn. Writing 40 to Art105_c1 leaves this
                ' reading unchanged.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.AccSvalTOTColumn), Me.dt740_006.AccSvalTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.AccSvalTOTColumn), Value, Me.dt740_006.AccSvalTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccSvalTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.AccSvalTOTColumn), Me.dt740_006.AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SinistriAltro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriAltroColumn), Me.dt740_006.SinistriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Visual Basic evaluates the arguments left to right. The old cell content is
                ' therefore read before Value and the column name are passed, and all three are
                ' ready before SetField runs.
                Me.SetField(Me.Item(Me.dt740_006.SinistriAltroColumn), Value, Me.dt740_006.SinistriAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriAltroColumn), Me.dt740_006.SinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SinistriC3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriC3Column), Me.dt740_006.SinistriC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SinistriC3Column), Value, Me.dt740_006.SinistriC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriC3Column), Me.dt740_006.SinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is also stored, not derived. The getter reads only SinistriTOTColumn.
        ''' </summary>
        Public Property SinistriTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriTOTColumn), Me.dt740_006.SinistriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SinistriTOTColumn), Value, Me.dt740_006.SinistriTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Either flag reads SinistriTOTColumn alone, so values written to SinistriAltro or
                ' SinistriC3 before the call do not change what it returns.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SinistriTOTColumn), Me.dt740_006.SinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpEccQuotaDed() As Long
            Get
                ' SpEccQuotaDed, DiffCambiAum and the P_ fields are separate columns with no
                ' arithmetic between them in these accessors. Setting them in any order gives the
                ' same row.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpEccQuotaDedColumn), Me.dt740_006.SpEccQuotaDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SpEccQuotaDedColumn), Value, Me.dt740_006.SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpEccQuotaDedColumn), Me.dt740_006.SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffCambiAum() As Long
            Get
                ' Like the others, this getter does no validation of its own, so any range or sign
                ' handling on read happens inside GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.DiffCambiAumColumn), Me.dt740_006.DiffCambiAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.DiffCambiAumColumn), Value, Me.dt740_006.DiffCambiAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.DiffCambiAumColumn), Me.dt740_006.DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_Rimanenza() As Long
            Get
                ' P_Rimanenza, P_Opere, P_SedeMan and P_Sede share a prefix but not storage. Each
                ' accessor names only its own column, so a value written to P_Sede is never
                ' visible through P_SedeMan.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_RimanenzaColumn), Me.dt740_006.P_RimanenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.P_RimanenzaColumn), Value, Me.dt740_006.P_RimanenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_Rimanenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_RimanenzaColumn), Me.dt740_006.P_RimanenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_Opere() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_OpereColumn), Me.dt740_006.P_OpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.P_OpereColumn), Value, Me.dt740_006.P_OpereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_Opere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_OpereColumn), Me.dt740_006.P_OpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_SedeMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_SedeManColumn), Me.dt740_006.P_SedeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' If dt740_006 is Nothing, evaluating P_SedeManColumn throws
                ' NullReferenceException before the cell is read or SetField is called.
                Me.SetField(Me.Item(Me.dt740_006.P_SedeManColumn), Value, Me.dt740_006.P_SedeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_SedeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_SedeManColumn), Me.dt740_006.P_SedeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_Sede() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_SedeColumn), Me.dt740_006.P_SedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.P_SedeColumn), Value, Me.dt740_006.P_SedeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_Sede(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.P_SedeColumn), Me.dt740_006.P_SedeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDivAum() As Long
            Get
                ' A negative amount written through the setter is passed on as given, since the
                ' setter neither flips nor rejects a sign. Only reads through the overload with
                ' bolNegative = True pass anything other than False to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.VarDivAumColumn), Me.dt740_006.VarDivAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.VarDivAumColumn), Value, Me.dt740_006.VarDivAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDivAum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.VarDivAumColumn), Me.dt740_006.VarDivAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeTrasfContab() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeTrasfContabColumn), Me.dt740_006.SpeTrasfContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SpeTrasfContabColumn), Value, Me.dt740_006.SpeTrasfContabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasfContab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeTrasfContabColumn), Me.dt740_006.SpeTrasfContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeTrasfArt95c4() As Long
            Get
                ' SpeTrasfContab and SpeTrasfArt95c4 are stored independently. Nothing in these
                ' accessors adds, compares or copies one into the other.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeTrasfArt95c4Column), Me.dt740_006.SpeTrasfArt95c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.SpeTrasfArt95c4Column), Value, Me.dt740_006.SpeTrasfArt95c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasfArt95c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.SpeTrasfArt95c4Column), Me.dt740_006.SpeTrasfArt95c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumDaRT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.VarAumDaRTColumn), Me.dt740_006.VarAumDaRTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_006.VarAumDaRTColumn), Value, Me.dt740_006.VarAumDaRTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last overload in the row. The field after it has none, so code written
        ''' against the overload pattern cannot pass it a flag.
        ''' </summary>
        Public ReadOnly Property VarAumDaRT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.VarAumDaRTColumn), Me.dt740_006.VarAumDaRTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field has only the read-write form, so its reads always pass False for the negative
        ''' flag.
        ''' </summary>
        Public Property DaAltAProspettoL() As Long
            Get
                ' DaAltAProspettoL(True) has no overload to bind to, and because Long has no
                ' default property, the call does not compile. Adding the option means copying the
                ' ReadOnly form used for VarAumDaRT.
                Return Me.GetFieldlong(Me.Item(Me.dt740_006.DaAltAProspettoLColumn), Me.dt740_006.DaAltAProspettoLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every setter here, the write goes through SetField with the column name.
                ' The missing read-only overload does not change how this field is written.
                Me.SetField(Me.Item(Me.dt740_006.DaAltAProspettoLColumn), Value, Me.dt740_006.DaAltAProspettoLColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

' Exposes typed properties over the cells of a _740_119 row, so callers work with named Int64,
' Short and String values instead of column lookups. Each accessor takes a column object from
' dt740_119, fetches the cell with Me.Item, and passes it with that column's name to a base-class
' helper: GetFieldlong, GetFieldShort or GetFieldString for reads, and SetField for writes. Every
' Int64 field except S110DebEntro12 appears twice: once as a read/write property whose getter
' passes False to GetFieldlong, and once as a read-only overload that forwards the caller's
' bolNegative. The properties hold no state; the row's cells are the only storage.
Partial Public Class ds740_119
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   Partial Public Class _740_119Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "proprietà Row della tabella _740_119" '#REGION_NAME# proprietà legate ai campi e relazioni


        ''' <summary>
        ''' Read-only Int64 accessor that hands the caller's bolNegative to GetFieldlong unchanged
        ''' as the third argument. Any effect of that flag on the returned number comes from
        ''' GetFieldlong, not from this property.
        ''' </summary>
        Public ReadOnly Property S110DebEntro12(ByVal bolNegative As Boolean) As Int64
            Get
                ' The column object picks the cell through Item, and its ColumnName is passed
                ' separately as the second argument. Both arguments come from the same dt740_119
                ' column, and any new accessor must keep them paired that way.
                Return GetFieldlong(Me.Item(dt740_119.S110DebEntro12Column), dt740_119.S110DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the parameterless read/write form of S111DebOltre12. Visual Basic tells it apart
        ''' from the flag-taking overload below by the parameter list, so row.S111DebOltre12
        ''' resolves here and row.S111DebOltre12(True) resolves to the read-only one.
        ''' </summary>
        Public Property S111DebOltre12() As Int64
            Get
                ' Because False is fixed here, a plain read of the property returns what the
                ' overload returns for bolNegative = False. Callers who want True must use the
                ' parameterised form.
                Return GetFieldlong(Me.Item(dt740_119.S111DebOltre12Column), dt740_119.S111DebOltre12Column.ColumnName, False)
            End Get
            Set
                ' Writes use the same column object and name as both getters, so the stored value
                ' lands in the cell that both overloads read. The Int64 Value goes to SetField as
                ' it is, with no range or sign check in this property.
                SetField(Me.Item(dt740_119.S111DebOltre12Column), Value, dt740_119.S111DebOltre12Column.ColumnName)
            End Set
		End Property
        ''' <summary>
        ''' This overload reads the same cell as the property above and has no setter. It differs
        ''' only in passing the caller's flag instead of False, so assignments always go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S111DebOltre12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S111DebOltre12Column), dt740_119.S111DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S112DebFor() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S112DebForColumn), dt740_119.S112DebForColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S112DebForColumn), Value, dt740_119.S112DebForColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S112DebFor(ByVal bolNegative As Boolean) As Int64
            Get
                ' As in every flag-taking overload, the argument is used only for the read.
                ' Nothing is cached between calls, so reading with True and then with False
                ' fetches the cell twice from Item.
                Return GetFieldlong(Me.Item(dt740_119.S112DebForColumn), dt740_119.S112DebForColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S113AltriDeb() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S113AltriDebColumn), dt740_119.S113AltriDebColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S113AltriDebColumn), Value, dt740_119.S113AltriDebColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S113AltriDeb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S113AltriDebColumn), dt740_119.S113AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S114RatRiscPass() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S114RatRiscPassColumn), dt740_119.S114RatRiscPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S114RatRiscPassColumn), Value, dt740_119.S114RatRiscPassColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S114RatRiscPass(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S114RatRiscPassColumn), dt740_119.S114RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S115TotPassivo() As Int64
            Get
                ' These accessors do no arithmetic across fields: the value returned is whatever
                ' the cell holds. Keeping related columns consistent with one another is left to
                ' the code that sets them.
                Return GetFieldlong(Me.Item(dt740_119.S115TotPassivoColumn), dt740_119.S115TotPassivoColumn.ColumnName, False)
            End Get
            Set
                ' Assigning through this setter replaces the whole cell value. Nothing here adds
                ' to or merges with the previous content, so repeated assignments keep only the
                ' last one.
                SetField(Me.Item(dt740_119.S115TotPassivoColumn), Value, dt740_119.S115TotPassivoColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S115TotPassivo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S115TotPassivoColumn), dt740_119.S115TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S116Ric() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S116RicColumn), dt740_119.S116RicColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S116RicColumn), Value, dt740_119.S116RicColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S116Ric(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S116RicColumn), dt740_119.S116RicColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S117_c1CostiDip() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S117_c1CostiDipColumn), dt740_119.S117_c1CostiDipColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S117_c1CostiDipColumn), Value, dt740_119.S117_c1CostiDipColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S117_c1CostiDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S117_c1CostiDipColumn), dt740_119.S117_c1CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S117_c2Costi() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S117_c2CostiColumn), dt740_119.S117_c2CostiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S117_c2CostiColumn), Value, dt740_119.S117_c2CostiColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S117_c2Costi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S117_c2CostiColumn), dt740_119.S117_c2CostiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S118_c1NumAtti() As Int64
            Get
                ' Int64 columns use the same GetFieldlong/SetField pair regardless of what they
                ' hold, so the property type alone decides which helper is called.
                Return GetFieldlong(Me.Item(dt740_119.S118_c1NumAttiColumn), dt740_119.S118_c1NumAttiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S118_c1NumAttiColumn), Value, dt740_119.S118_c1NumAttiColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S118_c1NumAtti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S118_c1NumAttiColumn), dt740_119.S118_c1NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S118_c2Minusv() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S118_c2MinusvColumn), dt740_119.S118_c2MinusvColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S118_c2MinusvColumn), Value, dt740_119.S118_c2MinusvColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S118_c2Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S118_c2MinusvColumn), dt740_119.S118_c2MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S119_c1NumAtti() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c1NumAttiColumn), dt740_119.S119_c1NumAttiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S119_c1NumAttiColumn), Value, dt740_119.S119_c1NumAttiColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S119_c1NumAtti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c1NumAttiColumn), dt740_119.S119_c1NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S119_c2Minusv() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c2MinusvColumn), dt740_119.S119_c2MinusvColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S119_c2MinusvColumn), Value, dt740_119.S119_c2MinusvColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S119_c2Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c2MinusvColumn), dt740_119.S119_c2MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S119_c3NumAtti() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c3NumAttiColumn), dt740_119.S119_c3NumAttiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S119_c3NumAttiColumn), Value, dt740_119.S119_c3NumAttiColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S119_c3NumAtti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c3NumAttiColumn), dt740_119.S119_c3NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S119_c4Minusv() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c4MinusvColumn), dt740_119.S119_c4MinusvColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S119_c4MinusvColumn), Value, dt740_119.S119_c4MinusvColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S119_c4Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c4MinusvColumn), dt740_119.S119_c4MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S119_c5Divid() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c5DividColumn), dt740_119.S119_c5DividColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S119_c5DividColumn), Value, dt740_119.S119_c5DividColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S119_c5Divid(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S119_c5DividColumn), dt740_119.S119_c5DividColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String fields are read with GetFieldString, which gets only the cell and the column
        ''' name. No bolNegative overload exists for them, so each String column has exactly one
        ''' accessor.
        ''' </summary>
        Public Property S120VarCritVal() As String
            Get
                Return GetFieldString(Me.Item(dt740_119.S120VarCritValColumn), dt740_119.S120VarCritValColumn.ColumnName)
            End Get
            Set
                ' The one SetField name is called with String, Short and Int64 values across this
                ' class. Any conversion to the column's storage happens inside it, not in the
                ' property.
                SetField(Me.Item(dt740_119.S120VarCritValColumn), Value, dt740_119.S120VarCritValColumn.ColumnName)
            End Set
		End Property
        Public Property S136ComDoc() As String
            Get
                Return GetFieldString(Me.Item(dt740_119.S136ComDocColumn), dt740_119.S136ComDocColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S136ComDocColumn), Value, dt740_119.S136ComDocColumn.ColumnName)
            End Set
		End Property
        ''' <summary>
        ''' Short fields go through GetFieldShort. Like GetFieldString, it takes no flag argument,
        ''' so only Int64 columns offer the bolNegative variant.
        ''' </summary>
        Public Property S140Conserv() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_119.S140ConservColumn), dt740_119.S140ConservColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S140ConservColumn), Value, dt740_119.S140ConservColumn.ColumnName)
            End Set
		End Property
        Public Property S147Opzione() As String
            Get
                Return GetFieldString(Me.Item(dt740_119.S147OpzioneColumn), dt740_119.S147OpzioneColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S147OpzioneColumn), Value, dt740_119.S147OpzioneColumn.ColumnName)
            End Set
		End Property
        Public Property S147PossessoDoc() As String
            Get
                Return GetFieldString(Me.Item(dt740_119.S147PossessoDocColumn), dt740_119.S147PossessoDocColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S147PossessoDocColumn), Value, dt740_119.S147PossessoDocColumn.ColumnName)
            End Set
		End Property
        ''' <summary>
        ''' The S280 block mixes String, Short and Int64 columns, each read with the helper that
        ''' matches its declared property type. If a column's type changes in dt740_119, both the
        ''' property type and the helper called here must change together.
        ''' </summary>
        Public Property S280CodZFU() As String
            Get
                Return GetFieldString(Me.Item(dt740_119.S280CodZFUColumn), dt740_119.S280CodZFUColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S280CodZFUColumn), Value, dt740_119.S280CodZFUColumn.ColumnName)
            End Set
		End Property
        ''' <summary>
        ''' The setter passes a Short Value to SetField. Values outside the Short range are rejected
        ''' by the compiler at the call site before they reach this code.
        ''' </summary>
        Public Property S280PerImp() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_119.S280PerImpColumn), dt740_119.S280PerImpColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S280PerImpColumn), Value, dt740_119.S280PerImpColumn.ColumnName)
            End Set
		End Property
        Public Property S280Dip() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_119.S280DipColumn), dt740_119.S280DipColumn.ColumnName)
            End Get
            Set
                SetField(Me.Item(dt740_119.S280DipColumn), Value, dt740_119.S280DipColumn.ColumnName)
            End Set
		End Property
        ''' <summary>
        ''' Int64 fields in this block follow the same pattern as the earlier ones: the read/write
        ''' form fixes bolNegative at False, and a flag-taking overload follows it.
        ''' </summary>
        Public Property S280ReddZFU() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S280ReddZFUColumn), dt740_119.S280ReddZFUColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S280ReddZFUColumn), Value, dt740_119.S280ReddZFUColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S280ReddZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S280ReddZFUColumn), dt740_119.S280ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last read/write pair in the region. A new Int64 column added after it needs
        ''' both the settable property and the flag overload to match how the other Int64 fields are
        ''' exposed.
        ''' </summary>
        Public Property S280ReddFruito() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_119.S280ReddFruitoColumn), dt740_119.S280ReddFruitoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dt740_119.S280ReddFruitoColumn), Value, dt740_119.S280ReddFruitoColumn.ColumnName)
            End Set
		End Property
        Public ReadOnly Property S280ReddFruito(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag goes straight through to GetFieldlong here as well. The getter adds no
                ' defaulting or handling of its own, so any treatment of empty cells is whatever
                ' that helper does.
                Return GetFieldlong(Me.Item(dt740_119.S280ReddFruitoColumn), dt740_119.S280ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region 'proprietà Row della tabella _740_119

    End Class

End Class

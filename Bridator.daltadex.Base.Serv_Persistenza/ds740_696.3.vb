' Gives each column of a _740_696Row a typed property that reads through the base helpers
' getFieldDec, getFieldlong, getFieldShort and getFieldString and writes through SetField. Every
' accessor reaches its column through Me.dt740_696, indexes the row with that column object to get
' the raw cell value, and also passes the column's ColumnName, so each helper receives both the
' value and a name. Most Decimal and Long columns come as a pair sharing one name: a read/write
' property with no argument that passes False as the helper's flag, and a read-only overload
' taking bolNegative that forwards the caller's flag unchanged. Int16 and String columns have only
' the read/write form, and their getters take no flag. Each accessor touches only its own column,
' and no state is kept beyond the row's cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_696
    Inherits DataSetBase

    Partial Public Class _740_696Row
        Inherits DataRowBase

    ''' <summary>
    ''' Unlike the other numeric columns here, P15Imp2 appears only in this flagged read-only form,
    ''' so no setter for it sits alongside.
    ''' </summary>
    Public ReadOnly Property P15Imp2(bolNegative as boolean) As Decimal
        Get
            ' The flag goes straight to getFieldDec; whatever it changes in the returned number is
            ' decided inside that helper, not in this getter.
            Return getFieldDec(Me(Me.dt740_696.P15Imp2Column), Me.dt740_696.P15Imp2Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Visual Basic lets this parameterless property and the read-only one below share the name
    ''' P15Perc2 because their parameter lists differ; a caller picks one by writing P15Perc2 or
    ''' P15Perc2(True).
    ''' </summary>
    Public Property P15Perc2 As Decimal
        Get
            ' The flag is fixed at False, so P15Perc2 always makes the same call as
            ' P15Perc2(False) and returns the same value.
            Return getFieldDec(Me(Me.dt740_696.P15Perc2Column), Me.dt740_696.P15Perc2Column.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            ' Value in the signature and value here are one identifier, since Visual Basic ignores
            ' case; SetField receives the current cell value first, then the new value, then the
            ' column name.
            SetField(Me(Me.dt740_696.P15Perc2Column), value, Me.dt740_696.P15Perc2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P15Perc2(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P15Perc2Column), Me.dt740_696.P15Perc2Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same Decimal pairing as P15Perc2: the plain property reads with the flag False, and the
    ''' overload below lets the caller choose it.
    ''' </summary>
    Public Property OnereDic2041 As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.OnereDic2041Column), Me.dt740_696.OnereDic2041Column.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.OnereDic2041Column), value, Me.dt740_696.OnereDic2041Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property OnereDic2041(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.OnereDic2041Column), Me.dt740_696.OnereDic2041Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' This column is typed Long and goes through getFieldlong rather than getFieldDec, so a
    ''' caller's Decimal is already converted to Long, losing any fraction, before the setter sees
    ''' it.
    ''' </summary>
    Public Property OnereSpe2041 As long
        Get
            Return getFieldlong(Me(Me.dt740_696.OnereSpe2041Column), Me.dt740_696.OnereSpe2041Column.ColumnName, False)
        End Get
        Set(Byval Value As long)
            SetField(Me(Me.dt740_696.OnereSpe2041Column), value, Me.dt740_696.OnereSpe2041Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property OnereSpe2041(bolNegative as boolean) As long
        Get
            ' Identical to the getter above except that the flag comes from the caller, so
            ' OnereSpe2041(False) and OnereSpe2041 give the same result.
            Return getFieldlong(Me(Me.dt740_696.OnereSpe2041Column), Me.dt740_696.OnereSpe2041Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property Oneri2041RK As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri2041RKColumn), Me.dt740_696.Oneri2041RKColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.Oneri2041RKColumn), value, Me.dt740_696.Oneri2041RKColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Oneri2041RK(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri2041RKColumn), Me.dt740_696.Oneri2041RKColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Int16 columns read through getFieldShort, which takes only the cell value and column name,
    ''' so no bolNegative overload exists for them.
    ''' </summary>
    Public Property Provenienza As Int16
        Get
            Return getFieldShort(Me(Me.dt740_696.ProvenienzaColumn), Me.dt740_696.ProvenienzaColumn.ColumnName)
        End Get
        Set(Byval Value As Int16)
            ' A wider value passed here must first convert to Int16, and a conversion outside that
            ' range fails at the call, so it never reaches SetField.
            SetField(Me(Me.dt740_696.ProvenienzaColumn), value, Me.dt740_696.ProvenienzaColumn.ColumnName)
        End Set
    End Property

    Public Property ProCodFis As String
        Get
            ' String columns read through getFieldString with no flag; how an empty or null cell
            ' becomes a String is left to that helper.
            Return getFieldString(Me(Me.dt740_696.ProCodFisColumn), Me.dt740_696.ProCodFisColumn.ColumnName)
        End Get
        Set(Byval Value As String)
            SetField(Me(Me.dt740_696.ProCodFisColumn), value, Me.dt740_696.ProCodFisColumn.ColumnName)
        End Set
    End Property

    Public Property ProStato As Int16
        Get
            Return getFieldShort(Me(Me.dt740_696.ProStatoColumn), Me.dt740_696.ProStatoColumn.ColumnName)
        End Get
        Set(Byval Value As Int16)
            SetField(Me(Me.dt740_696.ProStatoColumn), value, Me.dt740_696.ProStatoColumn.ColumnName)
        End Set
    End Property

    Public Property Oneri20RK As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri20RKColumn), Me.dt740_696.Oneri20RKColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.Oneri20RKColumn), value, Me.dt740_696.Oneri20RKColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Oneri20RK(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri20RKColumn), Me.dt740_696.Oneri20RKColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property Oneri42DaSC As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri42DaSCColumn), Me.dt740_696.Oneri42DaSCColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.Oneri42DaSCColumn), value, Me.dt740_696.Oneri42DaSCColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Oneri42DaSC(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri42DaSCColumn), Me.dt740_696.Oneri42DaSCColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same Int16 pattern as Provenienza: one read/write property, no flagged overload.
    ''' </summary>
    Public Property NumFam As Int16
        Get
            Return getFieldShort(Me(Me.dt740_696.NumFamColumn), Me.dt740_696.NumFamColumn.ColumnName)
        End Get
        Set(Byval Value As Int16)
            SetField(Me(Me.dt740_696.NumFamColumn), value, Me.dt740_696.NumFamColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' SpeMaxTeo and CalcSpeMaxTeo below are separate columns; setting one here does not update the
    ''' other.
    ''' </summary>
    Public Property SpeMaxTeo As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.SpeMaxTeoColumn), Me.dt740_696.SpeMaxTeoColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.SpeMaxTeoColumn), value, Me.dt740_696.SpeMaxTeoColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property SpeMaxTeo(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.SpeMaxTeoColumn), Me.dt740_696.SpeMaxTeoColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Although its name resembles SpeMaxTeo, this column is Int16 and reads through getFieldShort,
    ''' not getFieldDec.
    ''' </summary>
    Public Property CalcSpeMaxTeo As Int16
        Get
            Return getFieldShort(Me(Me.dt740_696.CalcSpeMaxTeoColumn), Me.dt740_696.CalcSpeMaxTeoColumn.ColumnName)
        End Get
        Set(Byval Value As Int16)
            SetField(Me(Me.dt740_696.CalcSpeMaxTeoColumn), value, Me.dt740_696.CalcSpeMaxTeoColumn.ColumnName)
        End Set
    End Property

    Public Property P12SpesaFiglio As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P12SpesaFiglioColumn), Me.dt740_696.P12SpesaFiglioColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.P12SpesaFiglioColumn), value, Me.dt740_696.P12SpesaFiglioColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P12SpesaFiglio(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P12SpesaFiglioColumn), Me.dt740_696.P12SpesaFiglioColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property P12Perc As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P12PercColumn), Me.dt740_696.P12PercColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.P12PercColumn), value, Me.dt740_696.P12PercColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P12Perc(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P12PercColumn), Me.dt740_696.P12PercColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property P12SpesaCFFiglio As String
        Get
            ' The String goes back exactly as getFieldString returns it; this getter does no
            ' trimming or checking of its own.
            Return getFieldString(Me(Me.dt740_696.P12SpesaCFFiglioColumn), Me.dt740_696.P12SpesaCFFiglioColumn.ColumnName)
        End Get
        Set(Byval Value As String)
            SetField(Me(Me.dt740_696.P12SpesaCFFiglioColumn), value, Me.dt740_696.P12SpesaCFFiglioColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' P16TotSpesa is a Long column, while P40TotSpesa further down is Decimal, so the two totals
    ''' take different helpers and different value types.
    ''' </summary>
    Public Property P16TotSpesa As long
        Get
            Return getFieldlong(Me(Me.dt740_696.P16TotSpesaColumn), Me.dt740_696.P16TotSpesaColumn.ColumnName, False)
        End Get
        Set(Byval Value As long)
            SetField(Me(Me.dt740_696.P16TotSpesaColumn), value, Me.dt740_696.P16TotSpesaColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P16TotSpesa(bolNegative as boolean) As long
        Get
            Return getFieldlong(Me(Me.dt740_696.P16TotSpesaColumn), Me.dt740_696.P16TotSpesaColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property P16Perc As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P16PercColumn), Me.dt740_696.P16PercColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.P16PercColumn), value, Me.dt740_696.P16PercColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P16Perc(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P16PercColumn), Me.dt740_696.P16PercColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property P16CodFiscale As String
        Get
            Return getFieldString(Me(Me.dt740_696.P16CodFiscaleColumn), Me.dt740_696.P16CodFiscaleColumn.ColumnName)
        End Get
        Set(Byval Value As String)
            SetField(Me(Me.dt740_696.P16CodFiscaleColumn), value, Me.dt740_696.P16CodFiscaleColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String column rather than a date, so whatever text it holds passes through
    ''' getFieldString and SetField unparsed here.
    ''' </summary>
    Public Property P16DatNas As String
        Get
            Return getFieldString(Me(Me.dt740_696.P16DatNasColumn), Me.dt740_696.P16DatNasColumn.ColumnName)
        End Get
        Set(Byval Value As String)
            SetField(Me(Me.dt740_696.P16DatNasColumn), value, Me.dt740_696.P16DatNasColumn.ColumnName)
        End Set
    End Property

    Public Property SpeAccoIrpef As Long
        Get
            ' getFieldLong here and getFieldlong elsewhere name one helper, since Visual Basic
            ' identifiers ignore case.
            Return getFieldLong(Me(Me.dt740_696.SpeAccoIrpefColumn), Me.dt740_696.SpeAccoIrpefColumn.ColumnName, False)
        End Get
        Set(Byval Value As Long)
            SetField(Me(Me.dt740_696.SpeAccoIrpefColumn), value, Me.dt740_696.SpeAccoIrpefColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' As with the other Long pairs, SpeAccoIrpef(False) makes the same call as the plain property.
    ''' </summary>
    Public ReadOnly Property SpeAccoIrpef(bolNegative as boolean) As Long
        Get
            Return getFieldLong(Me(Me.dt740_696.SpeAccoIrpefColumn), Me.dt740_696.SpeAccoIrpefColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Standard Decimal pair: the getter passes False, the setter hands the new Decimal to SetField
    ''' with this column's name.
    ''' </summary>
    Public Property Oneri71RO As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri71ROColumn), Me.dt740_696.Oneri71ROColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.Oneri71ROColumn), value, Me.dt740_696.Oneri71ROColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Oneri71RO(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri71ROColumn), Me.dt740_696.Oneri71ROColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property Oneri76RO As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri76ROColumn), Me.dt740_696.Oneri76ROColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.Oneri76ROColumn), value, Me.dt740_696.Oneri76ROColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Oneri76RO(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.Oneri76ROColumn), Me.dt740_696.Oneri76ROColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Decimal here, so fractional amounts are kept, unlike the Long P16TotSpesa.
    ''' </summary>
    Public Property P40TotSpesa As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P40TotSpesaColumn), Me.dt740_696.P40TotSpesaColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.P40TotSpesaColumn), value, Me.dt740_696.P40TotSpesaColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P40TotSpesa(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P40TotSpesaColumn), Me.dt740_696.P40TotSpesaColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' P40Perc is read and written like the other Perc columns; nothing here ties it to P40TotSpesa
    ''' or scales one by the other.
    ''' </summary>
    Public Property P40Perc As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P40PercColumn), Me.dt740_696.P40PercColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.P40PercColumn), value, Me.dt740_696.P40PercColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property P40Perc(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.P40PercColumn), Me.dt740_696.P40PercColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' ImportoxZoom follows the same Decimal pattern; no other column is read or written when it is
    ''' set.
    ''' </summary>
    Public Property ImportoxZoom As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.ImportoxZoomColumn), Me.dt740_696.ImportoxZoomColumn.ColumnName, False)
        End Get
        Set(Byval Value As Decimal)
            SetField(Me(Me.dt740_696.ImportoxZoomColumn), value, Me.dt740_696.ImportoxZoomColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Last flagged overload in the class: it forwards bolNegative to getFieldDec exactly as the
    ''' other read-only overloads do.
    ''' </summary>
    Public ReadOnly Property ImportoxZoom(bolNegative as boolean) As Decimal
        Get
            Return getFieldDec(Me(Me.dt740_696.ImportoxZoomColumn), Me.dt740_696.ImportoxZoomColumn.ColumnName, bolNegative)
        End Get
    End Property

    End Class

    End Class

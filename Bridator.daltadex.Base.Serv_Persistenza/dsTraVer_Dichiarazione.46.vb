' Defines the column layout of a typed table nested in a data set class. InitClass creates each
' column in a fixed order, stores it in a field so code can reach it without a name lookup, and
' finishes by declaring a four-column unique key that also becomes the table's primary key. Most
' columns are length-capped strings or Int16 counters, grouped in repeating blocks that share one
' shape with small variations. The system columns at the end hold an auto-numbered identity, a
' required number and two of the key parts, so every row must fill these before the key constraint
' will accept it. The column fields stay Nothing until InitClass assigns them, so it has to run
' before any code reads them.
Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_100DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ''' <summary>
        ''' Creates each column, sets its limits and adds it to Columns in the order listed, so a
        ''' column's ordinal is its position here: FLAG is 0, DatVar is 1, OraVar is 2, and so on.
        ''' Anything that works by position, such as ItemArray or a LoadDataRow value array, follows
        ''' this order, so inserting, removing or moving a line shifts every later ordinal. Running
        ''' it twice on the same table fails, because Columns.Add raises DuplicateNameException when
        ''' a column of that name is already present.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a stored column rather than a computed
            ' one, and MappingType.Element writes it as a child element when the data set is
            ' serialized to XML. Every column below is built with these same two arguments, so
            ' they all behave the same in both respects.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to String columns. Assigning a longer value, such as a
            ' two-character string here, raises an ArgumentException instead of being cut short,
            ' so callers must fit their input to one character before writing it.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar allows six characters, while the later DatVar-prefixed columns such as
            ' DatVarIva allow eight. A value copied from one of those into this column must fit
            ' the shorter limit or the assignment throws.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            ' OraVar shares the six-character cap used by every OraVar-prefixed column below, so
            ' values move between them without hitting a length error.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit is a one-character string like FLAG. It is not part of the key, so rows can
            ' repeat its value freely.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' The PK extended property is metadata stored on the column and enforces nothing by
            ' itself; the UniqueConstraint at the end is what enforces the key. The flag is set on
            ' ChiavePadre, Periodo and Sys_Storico, while the constraint also takes in Sys_NumArc,
            ' which has no flag.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' Periodo is the second key part and has the same four-character cap as ChiavePadre.
            ' Once the primary-key constraint at the end is added, it can no longer hold DBNull.
            Me.dcPeriodo = New System.Data.DataColumn("Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodo.MaxLength = 4
            Me.dcPeriodo.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPeriodo)
            ' DataRif, NumVer and NumRate start the pattern that the named blocks below repeat: a
            ' six-character string, a two-character string and an Int16 counter.
            Me.dcDataRif = New System.Data.DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRif.MaxLength = 6
            Me.Columns.Add(Me.dcDataRif)
            ' NumVer is stored as a two-character string, not a number, so "1" and "01" are
            ' different values and compare as text.
            Me.dcNumVer = New System.Data.DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVer.MaxLength = 2
            Me.Columns.Add(Me.dcNumVer)
            ' Int16 columns accept -32768 to 32767. Text that converts, such as "5", is stored as
            ' 5; text that does not convert, or a number outside that range such as 40000, makes
            ' the assignment fail. No MaxLength is set because that limit only applies to strings.
            Me.dcNumRate = New System.Data.DataColumn("NumRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRate)
            ' Versato_Iva is an Int16 rather than a one-character string, so comparisons on it are
            ' numeric. AllowDBNull keeps its default of True, so a row can leave it empty.
            Me.dcVersato_Iva = New System.Data.DataColumn("Versato_Iva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVersato_Iva)
            ' DataRifIva through OraVarIva form the first full block: a six-character DataRif and
            ' a two-character NumVer with Int16 counters, the same pair again with an N suffix, a
            ' one-character Var flag, a one-character TraError flag, then an eight-character
            ' DatVar and a six-character OraVar. Later blocks follow this shape but leave out
            ' different parts.
            Me.dcDataRifIva = New System.Data.DataColumn("DataRifIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIva.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIva)
            ' NumVerIva follows the same two-character text format as NumVer, so code that copies
            ' between the two needs no conversion.
            Me.dcNumVerIva = New System.Data.DataColumn("NumVerIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIva.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIva)
            Me.dcNumRateIva = New System.Data.DataColumn("NumRateIva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateIva)
            ' Versato_IvaN is the N twin of Versato_Iva, with the same Int16 type. The two columns
            ' are independent, and nothing in the table ties their values together.
            Me.dcVersato_IvaN = New System.Data.DataColumn("Versato_IvaN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVersato_IvaN)
            ' The Var and TraError flags of each block are single-character strings, so any value
            ' longer than one character, including a two-digit code, fails when assigned.
            Me.dcVarIva = New System.Data.DataColumn("VarIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIva.MaxLength = 1
            Me.Columns.Add(Me.dcVarIva)
            Me.dcTraErrorIVA = New System.Data.DataColumn("TraErrorIVA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIVA.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVA)
            ' DatVarIva allows eight characters, two more than DatVar and the DataRif columns. The
            ' block's OraVarIva still allows six.
            Me.dcDatVarIva = New System.Data.DataColumn("DatVarIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIva.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIva)
            Me.dcOraVarIva = New System.Data.DataColumn("OraVarIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIva.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIva)
            ' This block adds three Int16 counters after NumVerUni: MaggUni, NumRateUni and
            ' NumGGUni. The same three-counter pattern comes back in the Irap1 block and in the
            ' Pr-prefixed copies near the end.
            Me.dcDataRifUni = New System.Data.DataColumn("DataRifUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifUni.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifUni)
            Me.dcNumVerUni = New System.Data.DataColumn("NumVerUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerUni.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerUni)
            Me.dcMaggUni = New System.Data.DataColumn("MaggUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggUni)
            Me.dcNumRateUni = New System.Data.DataColumn("NumRateUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateUni)
            Me.dcNumGGUni = New System.Data.DataColumn("NumGGUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGUni)
            ' Filler01 is a real column like every other: it has an ordinal, is serialized and
            ' accepts Int16 values. Removing it would shift the ordinals of every column after it,
            ' whether or not anything is ever written to it.
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller01)
            ' This N twin has the same counters as the block above, plus its own filler, so the
            ' Uni block ends up with two filler columns.
            Me.dcDataRifUniN = New System.Data.DataColumn("DataRifUniN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifUniN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifUniN)
            Me.dcNumVerUniN = New System.Data.DataColumn("NumVerUniN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerUniN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerUniN)
            Me.dcMaggUniN = New System.Data.DataColumn("MaggUniN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggUniN)
            Me.dcNumRateUniN = New System.Data.DataColumn("NumRateUniN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateUniN)
            Me.dcNumGGUniN = New System.Data.DataColumn("NumGGUniN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGUniN)
            ' Filler02 mirrors Filler01 for the N twin and holds an ordinal position in the same
            ' way.
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller02)
            Me.dcVarUni = New System.Data.DataColumn("VarUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarUni.MaxLength = 1
            Me.Columns.Add(Me.dcVarUni)
            ' The error flag for this block is named TraErr760_I instead of starting with
            ' TraError, so a search for columns by that prefix will not find it.
            Me.dcTraErr760_I = New System.Data.DataColumn("TraErr760_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErr760_I.MaxLength = 1
            Me.Columns.Add(Me.dcTraErr760_I)
            ' This block's timestamp pair is named DatVarSalUni and OraVarSalUni rather than
            ' DatVarUni and OraVarUni, so its names cannot be built by putting DatVar in front of
            ' the block suffix.
            Me.dcDatVarSalUni = New System.Data.DataColumn("DatVarSalUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarSalUni.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarSalUni)
            Me.dcOraVarSalUni = New System.Data.DataColumn("OraVarSalUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarSalUni.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarSalUni)
            ' The N twin of this block is called DataAc2N and NumAc2N, not DataRifAc2N and
            ' NumVerAc2N. Finding a twin by adding N to the first column's name therefore does not
            ' work here. The counters are NumRateUni_IIAcc and NumGGUni_IIAcc, with no Magg
            ' column.
            Me.dcDataRifAc2 = New System.Data.DataColumn("DataRifAc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifAc2.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifAc2)
            Me.dcNumVerAc2 = New System.Data.DataColumn("NumVerAc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerAc2.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerAc2)
            Me.dcNumRateUni_IIAcc = New System.Data.DataColumn("NumRateUni_IIAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateUni_IIAcc)
            Me.dcNumGGUni_IIAcc = New System.Data.DataColumn("NumGGUni_IIAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGUni_IIAcc)
            Me.dcDataAc2N = New System.Data.DataColumn("DataAc2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataAc2N.MaxLength = 6
            Me.Columns.Add(Me.dcDataAc2N)
            Me.dcNumAc2N = New System.Data.DataColumn("NumAc2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAc2N.MaxLength = 2
            Me.Columns.Add(Me.dcNumAc2N)
            Me.dcNumRateUniN_IIAcc = New System.Data.DataColumn("NumRateUniN_IIAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateUniN_IIAcc)
            Me.dcNumGGUniN_IIAcc = New System.Data.DataColumn("NumGGUniN_IIAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGUniN_IIAcc)
            Me.dcVarAcc = New System.Data.DataColumn("VarAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAcc.MaxLength = 1
            Me.Columns.Add(Me.dcVarAcc)
            ' TraErr760_II matches TraErr760_I in shape, a one-character string, and breaks the
            ' TraError prefix in the same way.
            Me.dcTraErr760_II = New System.Data.DataColumn("TraErr760_II", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErr760_II.MaxLength = 1
            Me.Columns.Add(Me.dcTraErr760_II)
            ' DatVarAccUni and OraVarAccUni keep the usual eight- and six-character limits for the
            ' timestamp pair.
            Me.dcDatVarAccUni = New System.Data.DataColumn("DatVarAccUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAccUni.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAccUni)
            Me.dcOraVarAccUni = New System.Data.DataColumn("OraVarAccUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAccUni.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAccUni)
            ' DataRifCre stands alone, with no NumVer, N twin, flags or timestamps after it.
            Me.dcDataRifCre = New System.Data.DataColumn("DataRifCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifCre.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifCre)
            ' The DCam block has a MaggDCam counter but no NumRate or NumGG, unlike the Uni block.
            Me.dcDataRifDCam = New System.Data.DataColumn("DataRifDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifDCam.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifDCam)
            Me.dcNumVerDCam = New System.Data.DataColumn("NumVerDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerDCam.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerDCam)
            Me.dcMaggDCam = New System.Data.DataColumn("MaggDCam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggDCam)
            Me.dcDataRifDCamN = New System.Data.DataColumn("DataRifDCamN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifDCamN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifDCamN)
            Me.dcNumVerDCamN = New System.Data.DataColumn("NumVerDCamN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerDCamN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerDCamN)
            Me.dcMaggDCamN = New System.Data.DataColumn("MaggDCamN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggDCamN)
            Me.dcVarDCam = New System.Data.DataColumn("VarDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDCam.MaxLength = 1
            Me.Columns.Add(Me.dcVarDCam)
            ' TraErrorDCam has the standard name and the one-character limit, unlike the TraErr760
            ' flags above.
            Me.dcTraErrorDCam = New System.Data.DataColumn("TraErrorDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorDCam.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorDCam)
            Me.dcDatVarDCam = New System.Data.DataColumn("DatVarDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarDCam.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarDCam)
            Me.dcOraVarDCam = New System.Data.DataColumn("OraVarDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarDCam.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarDCam)
            ' The IvaPar block has no Int16 counters: only the two date/version pairs, the Var and
            ' TraError flags, and the timestamp pair.
            Me.dcDataRifIvaPar = New System.Data.DataColumn("DataRifIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIvaPar.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIvaPar)
            Me.dcNumVerIvaPar = New System.Data.DataColumn("NumVerIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIvaPar.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIvaPar)
            Me.dcDataRifIvaParN = New System.Data.DataColumn("DataRifIvaParN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIvaParN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIvaParN)
            Me.dcNumVerIvaParN = New System.Data.DataColumn("NumVerIvaParN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIvaParN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIvaParN)
            Me.dcVarIvaPar = New System.Data.DataColumn("VarIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIvaPar.MaxLength = 1
            Me.Columns.Add(Me.dcVarIvaPar)
            Me.dcTraErrorIvaPar = New System.Data.DataColumn("TraErrorIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIvaPar.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIvaPar)
            Me.dcDatVarIvaPar = New System.Data.DataColumn("DatVarIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIvaPar.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIvaPar)
            Me.dcOraVarIvaPar = New System.Data.DataColumn("OraVarIvaPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIvaPar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIvaPar)
            ' The Irap1 block has the full three-counter shape of the Uni block (Magg, NumRate,
            ' NumGG) in both its plain and N halves, but no filler columns.
            Me.dcDataRifIrap1 = New System.Data.DataColumn("DataRifIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIrap1.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIrap1)
            Me.dcNumVerIrap1 = New System.Data.DataColumn("NumVerIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIrap1.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIrap1)
            Me.dcMaggIrap1 = New System.Data.DataColumn("MaggIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggIrap1)
            Me.dcNumRateIrap1 = New System.Data.DataColumn("NumRateIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateIrap1)
            Me.dcNumGGIrap1 = New System.Data.DataColumn("NumGGIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIrap1)
            Me.dcDataRifIrap1N = New System.Data.DataColumn("DataRifIrap1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIrap1N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIrap1N)
            Me.dcNumVerIrap1N = New System.Data.DataColumn("NumVerIrap1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIrap1N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIrap1N)
            Me.dcMaggIrap1N = New System.Data.DataColumn("MaggIrap1N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggIrap1N)
            Me.dcNumRateIrap1N = New System.Data.DataColumn("NumRateIrap1N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateIrap1N)
            Me.dcNumGGIrap1N = New System.Data.DataColumn("NumGGIrap1N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIrap1N)
            ' VarIrap1 and TraErrorIrap1 follow the standard naming, so the block suffix can be
            ' appended to the Var and TraError prefixes for this block.
            Me.dcVarIrap1 = New System.Data.DataColumn("VarIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIrap1.MaxLength = 1
            Me.Columns.Add(Me.dcVarIrap1)
            Me.dcTraErrorIrap1 = New System.Data.DataColumn("TraErrorIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIrap1.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIrap1)
            Me.dcDatVarIrap1 = New System.Data.DataColumn("DatVarIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIrap1.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIrap1)
            Me.dcOraVarIrap1 = New System.Data.DataColumn("OraVarIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIrap1.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIrap1)
            ' The Irap2 block drops the Magg counter and keeps NumRate and NumGG in both halves.
            Me.dcDataRifIrap2 = New System.Data.DataColumn("DataRifIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIrap2.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIrap2)
            Me.dcNumVerIrap2 = New System.Data.DataColumn("NumVerIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIrap2.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIrap2)
            Me.dcNumRateIrap2 = New System.Data.DataColumn("NumRateIrap2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateIrap2)
            Me.dcNumGGIrap2 = New System.Data.DataColumn("NumGGIrap2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIrap2)
            Me.dcDataRifIrap2N = New System.Data.DataColumn("DataRifIrap2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIrap2N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIrap2N)
            Me.dcNumVerIrap2N = New System.Data.DataColumn("NumVerIrap2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIrap2N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIrap2N)
            Me.dcNumRateIrap2N = New System.Data.DataColumn("NumRateIrap2N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRateIrap2N)
            Me.dcNumGGIrap2N = New System.Data.DataColumn("NumGGIrap2N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGGIrap2N)
            Me.dcVarIrap2 = New System.Data.DataColumn("VarIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIrap2.MaxLength = 1
            Me.Columns.Add(Me.dcVarIrap2)
            Me.dcTraErrorIrap2 = New System.Data.DataColumn("TraErrorIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIrap2.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIrap2)
            Me.dcDatVarIrap2 = New System.Data.DataColumn("DatVarIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIrap2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIrap2)
            Me.dcOraVarIrap2 = New System.Data.DataColumn("OraVarIrap2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIrap2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIrap2)
            ' DataRifIrapCre, like DataRifCre, is a single six-character column with no
            ' companions.
            Me.dcDataRifIrapCre = New System.Data.DataColumn("DataRifIrapCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIrapCre.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIrapCre)
            ' The four IVS blocks hold only DataRif, NumVer, their N twins and a Var flag. Their
            ' TraError flags and timestamps are not placed next to them: the ones for block 1 come
            ' right after block 4, and those for blocks 2 to 4 come after MetodoPer and AttStudi.
            Me.dcDataRifIVS1 = New System.Data.DataColumn("DataRifIVS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS1.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS1)
            Me.dcNumVerIVS1 = New System.Data.DataColumn("NumVerIVS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS1.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS1)
            Me.dcDataRifIVS1N = New System.Data.DataColumn("DataRifIVS1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS1N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS1N)
            Me.dcNumVerIVS1N = New System.Data.DataColumn("NumVerIVS1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS1N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS1N)
            Me.dcVarIVS1 = New System.Data.DataColumn("VarIVS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIVS1.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS1)
            ' IVS2 repeats the IVS1 shape with the digit changed. Only the digit in each name
            ' tells the four blocks apart, since their types and lengths are the same.
            Me.dcDataRifIVS2 = New System.Data.DataColumn("DataRifIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS2.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS2)
            Me.dcNumVerIVS2 = New System.Data.DataColumn("NumVerIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS2.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS2)
            Me.dcDataRifIVS2N = New System.Data.DataColumn("DataRifIVS2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS2N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS2N)
            Me.dcNumVerIVS2N = New System.Data.DataColumn("NumVerIVS2N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS2N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS2N)
            Me.dcVarIVS2 = New System.Data.DataColumn("VarIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIVS2.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS2)
            ' IVS3 follows the same five-column shape as IVS1 and IVS2.
            Me.dcDataRifIVS3 = New System.Data.DataColumn("DataRifIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS3.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS3)
            Me.dcNumVerIVS3 = New System.Data.DataColumn("NumVerIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS3.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS3)
            Me.dcDataRifIVS3N = New System.Data.DataColumn("DataRifIVS3N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS3N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS3N)
            Me.dcNumVerIVS3N = New System.Data.DataColumn("NumVerIVS3N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS3N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS3N)
            Me.dcVarIVS3 = New System.Data.DataColumn("VarIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIVS3.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS3)
            ' IVS4 closes the run of IVS blocks. The flags and timestamps for all four begin just
            ' after it.
            Me.dcDataRifIVS4 = New System.Data.DataColumn("DataRifIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS4.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS4)
            Me.dcNumVerIVS4 = New System.Data.DataColumn("NumVerIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS4.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS4)
            Me.dcDataRifIVS4N = New System.Data.DataColumn("DataRifIVS4N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRifIVS4N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS4N)
            Me.dcNumVerIVS4N = New System.Data.DataColumn("NumVerIVS4N", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerIVS4N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS4N)
            Me.dcVarIVS4 = New System.Data.DataColumn("VarIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIVS4.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS4)
            ' TraErrorIVS1 goes with DatVarIVS and OraVarIVS, which have no digit, while blocks 2
            ' to 4 use timestamp names that end in their digit. Building these names from a block
            ' number therefore needs a special case for block 1.
            Me.dcTraErrorIVS1 = New System.Data.DataColumn("TraErrorIVS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIVS1.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS1)
            Me.dcDatVarIVS = New System.Data.DataColumn("DatVarIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIVS.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIVS)
            Me.dcOraVarIVS = New System.Data.DataColumn("OraVarIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIVS.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIVS)
            ' The Ici9 accounting block puts Acc after Dat and Num (DatAccRifIci9, NumAccVerIci9).
            ' Its error flag, TraAErrorICI9, spells ICI in capitals, unlike its neighbours. The
            ' Columns name indexer tolerates the difference in case, but ordinal string
            ' comparisons do not.
            Me.dcDatAccRifIci9 = New System.Data.DataColumn("DatAccRifIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRifIci9.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRifIci9)
            Me.dcNumAccVerIci9 = New System.Data.DataColumn("NumAccVerIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVerIci9.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVerIci9)
            Me.dcDatAccRifIciN9 = New System.Data.DataColumn("DatAccRifIciN9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRifIciN9.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRifIciN9)
            Me.dcNumAccVerIciN9 = New System.Data.DataColumn("NumAccVerIciN9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVerIciN9.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVerIciN9)
            Me.dcVarAccIci9 = New System.Data.DataColumn("VarAccIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAccIci9.MaxLength = 1
            Me.Columns.Add(Me.dcVarAccIci9)
            ' TraAErrorICI9 puts an A after Tra, and its Sal counterpart below puts an S there. A
            ' plain TraError prefix search misses both.
            Me.dcTraAErrorICI9 = New System.Data.DataColumn("TraAErrorICI9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraAErrorICI9.MaxLength = 1
            Me.Columns.Add(Me.dcTraAErrorICI9)
            Me.dcDatVarAccIci9 = New System.Data.DataColumn("DatVarAccIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAccIci9.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAccIci9)
            Me.dcOraVarAccIci9 = New System.Data.DataColumn("OraVarAccIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAccIci9.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAccIci9)
            ' The Sal side of Ici9 repeats the Acc layout column for column, with Sal in place of
            ' Acc in each name, and uses TraSErrorICI9 as its flag.
            Me.dcDatSalRifIci9 = New System.Data.DataColumn("DatSalRifIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatSalRifIci9.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifIci9)
            Me.dcNumSalVerIci9 = New System.Data.DataColumn("NumSalVerIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumSalVerIci9.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerIci9)
            Me.dcDatSalRifIciN9 = New System.Data.DataColumn("DatSalRifIciN9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatSalRifIciN9.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifIciN9)
            Me.dcNumSalVerIciN9 = New System.Data.DataColumn("NumSalVerIciN9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumSalVerIciN9.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerIciN9)
            Me.dcVarSalIci9 = New System.Data.DataColumn("VarSalIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarSalIci9.MaxLength = 1
            Me.Columns.Add(Me.dcVarSalIci9)
            Me.dcTraSErrorICI9 = New System.Data.DataColumn("TraSErrorICI9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraSErrorICI9.MaxLength = 1
            Me.Columns.Add(Me.dcTraSErrorICI9)
            Me.dcDatVarSalIci9 = New System.Data.DataColumn("DatVarSalIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarSalIci9.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarSalIci9)
            Me.dcOraVarSalIci9 = New System.Data.DataColumn("OraVarSalIci9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarSalIci9.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarSalIci9)
            ' MetodoPer is an Int16 and AttStudi a one-character string. They sit between the IVS
            ' data columns and the remaining IVS flags, so ordinals for IVS2 to IVS4 flags depend
            ' on both of them staying here.
            Me.dcMetodoPer = New System.Data.DataColumn("MetodoPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMetodoPer)
            Me.dcAttStudi = New System.Data.DataColumn("AttStudi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAttStudi.MaxLength = 1
            Me.Columns.Add(Me.dcAttStudi)
            ' The TraError flags and timestamps for IVS2, IVS3 and IVS4 follow one pattern: flag,
            ' eight-character DatVar, six-character OraVar, each name ending in the block digit.
            Me.dcTraErrorIVS2 = New System.Data.DataColumn("TraErrorIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIVS2.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS2)
            Me.dcDatVarIVS2 = New System.Data.DataColumn("DatVarIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIVS2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIVS2)
            Me.dcOraVarIVS2 = New System.Data.DataColumn("OraVarIVS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIVS2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIVS2)
            Me.dcTraErrorIVS3 = New System.Data.DataColumn("TraErrorIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIVS3.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS3)
            Me.dcDatVarIVS3 = New System.Data.DataColumn("DatVarIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIVS3.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIVS3)
            Me.dcOraVarIVS3 = New System.Data.DataColumn("OraVarIVS3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIVS3.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIVS3)
            Me.dcTraErrorIVS4 = New System.Data.DataColumn("TraErrorIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIVS4.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS4)
            Me.dcDatVarIVS4 = New System.Data.DataColumn("DatVarIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIVS4.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIVS4)
            Me.dcOraVarIVS4 = New System.Data.DataColumn("OraVarIVS4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIVS4.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIVS4)
            ' VersamIVA is an Int16, and its spelling differs in case from the Iva used in other
            ' column names. TraErrorIva10 and TraErrorIva15 below have no DataRif or Var columns
            ' of their own in this table.
            Me.dcVersamIVA = New System.Data.DataColumn("VersamIVA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVersamIVA)
            Me.dcTraErrorIva10 = New System.Data.DataColumn("TraErrorIva10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIva10.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIva10)
            Me.dcTraErrorIva15 = New System.Data.DataColumn("TraErrorIva15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErrorIva15.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIva15)
            ' The IIRIci block reverses the usual order: timestamp pair and error flag first, then
            ' the date/version pairs, with the Var flag last. Code that walks a block by position
            ' must allow for this.
            Me.dcDatVarIIRIci = New System.Data.DataColumn("DatVarIIRIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarIIRIci.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIIRIci)
            Me.dcOraVarIIRIci = New System.Data.DataColumn("OraVarIIRIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarIIRIci.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarIIRIci)
            Me.dcTraIIRErrorICI = New System.Data.DataColumn("TraIIRErrorICI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraIIRErrorICI.MaxLength = 1
            Me.Columns.Add(Me.dcTraIIRErrorICI)
            Me.dcDatIIRRifIci = New System.Data.DataColumn("DatIIRRifIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatIIRRifIci.MaxLength = 6
            Me.Columns.Add(Me.dcDatIIRRifIci)
            Me.dcNumIIRVerIci = New System.Data.DataColumn("NumIIRVerIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumIIRVerIci.MaxLength = 2
            Me.Columns.Add(Me.dcNumIIRVerIci)
            Me.dcDatIIRRifIciN = New System.Data.DataColumn("DatIIRRifIciN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatIIRRifIciN.MaxLength = 6
            Me.Columns.Add(Me.dcDatIIRRifIciN)
            Me.dcNumIIRVerIciN = New System.Data.DataColumn("NumIIRVerIciN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumIIRVerIciN.MaxLength = 2
            Me.Columns.Add(Me.dcNumIIRVerIciN)
            Me.dcVarIIRIci = New System.Data.DataColumn("VarIIRIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarIIRIci.MaxLength = 1
            Me.Columns.Add(Me.dcVarIIRIci)
            ' These three TraErr_ flags use an underscore and have no date, version or timestamp
            ' columns beside them. Each accepts a single character.
            Me.dcTraErr_Cre = New System.Data.DataColumn("TraErr_Cre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErr_Cre.MaxLength = 1
            Me.Columns.Add(Me.dcTraErr_Cre)
            Me.dcTraErr_CreAlt = New System.Data.DataColumn("TraErr_CreAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErr_CreAlt.MaxLength = 1
            Me.Columns.Add(Me.dcTraErr_CreAlt)
            Me.dcTraErr_CreIrap = New System.Data.DataColumn("TraErr_CreIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraErr_CreIrap.MaxLength = 1
            Me.Columns.Add(Me.dcTraErr_CreIrap)
            ' The three TASI blocks (Acc1, Acc2, Sal) use the same reversed order as IIRIci:
            ' timestamp pair and error flag before the date/version pairs.
            Me.dcDatVarAcc1TASI = New System.Data.DataColumn("DatVarAcc1TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAcc1TASI.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAcc1TASI)
            Me.dcOraVarAcc1TASI = New System.Data.DataColumn("OraVarAcc1TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAcc1TASI.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAcc1TASI)
            Me.dcTraAError1TASI = New System.Data.DataColumn("TraAError1TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraAError1TASI.MaxLength = 1
            Me.Columns.Add(Me.dcTraAError1TASI)
            Me.dcDatAccRif1TASI = New System.Data.DataColumn("DatAccRif1TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRif1TASI.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRif1TASI)
            Me.dcNumAccVer1TASI = New System.Data.DataColumn("NumAccVer1TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVer1TASI.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVer1TASI)
            Me.dcDatAccRif1TASIN = New System.Data.DataColumn("DatAccRif1TASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRif1TASIN.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRif1TASIN)
            Me.dcNumAccVer1TASIN = New System.Data.DataColumn("NumAccVer1TASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVer1TASIN.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVer1TASIN)
            ' The Var flag is named VarAccTASI1, with the digit after TASI, while the other
            ' columns in the block put the digit before it (DatAccRif1TASI). Names for this block
            ' cannot all be built from one template.
            Me.dcVarAccTASI1 = New System.Data.DataColumn("VarAccTASI1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAccTASI1.MaxLength = 1
            Me.Columns.Add(Me.dcVarAccTASI1)
            Me.dcDatVarAcc2TASI = New System.Data.DataColumn("DatVarAcc2TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAcc2TASI.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAcc2TASI)
            Me.dcOraVarAcc2TASI = New System.Data.DataColumn("OraVarAcc2TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAcc2TASI.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAcc2TASI)
            Me.dcTraAError2TASI = New System.Data.DataColumn("TraAError2TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraAError2TASI.MaxLength = 1
            Me.Columns.Add(Me.dcTraAError2TASI)
            Me.dcDatAccRif2TASI = New System.Data.DataColumn("DatAccRif2TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRif2TASI.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRif2TASI)
            Me.dcNumAccVer2TASI = New System.Data.DataColumn("NumAccVer2TASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVer2TASI.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVer2TASI)
            Me.dcDatAccRif2TASIN = New System.Data.DataColumn("DatAccRif2TASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAccRif2TASIN.MaxLength = 6
            Me.Columns.Add(Me.dcDatAccRif2TASIN)
            Me.dcNumAccVer2TASIN = New System.Data.DataColumn("NumAccVer2TASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAccVer2TASIN.MaxLength = 2
            Me.Columns.Add(Me.dcNumAccVer2TASIN)
            Me.dcVarAccTASI2 = New System.Data.DataColumn("VarAccTASI2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAccTASI2.MaxLength = 1
            Me.Columns.Add(Me.dcVarAccTASI2)
            ' The Sal TASI block mirrors the Acc blocks without a digit, using TraSErrorTASI as
            ' its flag.
            Me.dcDatVarSalTASI = New System.Data.DataColumn("DatVarSalTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarSalTASI.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarSalTASI)
            Me.dcOraVarSalTASI = New System.Data.DataColumn("OraVarSalTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarSalTASI.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarSalTASI)
            Me.dcTraSErrorTASI = New System.Data.DataColumn("TraSErrorTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTraSErrorTASI.MaxLength = 1
            Me.Columns.Add(Me.dcTraSErrorTASI)
            Me.dcDatSalRifTASI = New System.Data.DataColumn("DatSalRifTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatSalRifTASI.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifTASI)
            Me.dcNumSalVerTASI = New System.Data.DataColumn("NumSalVerTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumSalVerTASI.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerTASI)
            Me.dcDatSalRifTASIN = New System.Data.DataColumn("DatSalRifTASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatSalRifTASIN.MaxLength = 6
            Me.Columns.Add(Me.dcDatSalRifTASIN)
            Me.dcNumSalVerTASIN = New System.Data.DataColumn("NumSalVerTASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumSalVerTASIN.MaxLength = 2
            Me.Columns.Add(Me.dcNumSalVerTASIN)
            Me.dcVarSalTASI = New System.Data.DataColumn("VarSalTASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarSalTASI.MaxLength = 1
            Me.Columns.Add(Me.dcVarSalTASI)
            ' DataAppBilGiugno is capped at one character, not the six of the DataRif columns, so
            ' it holds a one-character value rather than a six-character one.
            Me.dcDataAppBilGiugno = New System.Data.DataColumn("DataAppBilGiugno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataAppBilGiugno.MaxLength = 1
            Me.Columns.Add(Me.dcDataAppBilGiugno)
            ' TipoVersRateCalc and TipoVersRate are a pair of Int16 columns with no link between
            ' them inside this table. Both allow DBNull.
            Me.dcTipoVersRateCalc = New System.Data.DataColumn("TipoVersRateCalc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoVersRateCalc)
            Me.dcTipoVersRate = New System.Data.DataColumn("TipoVersRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoVersRate)
            ' ProVecchia, ProSettembre and CalcolaProroga are separate one-character flags. The
            ' table has no rule that relates them or their values.
            Me.dcProVecchia = New System.Data.DataColumn("ProVecchia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProVecchia.MaxLength = 1
            Me.Columns.Add(Me.dcProVecchia)
            Me.dcProSettembre = New System.Data.DataColumn("ProSettembre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProSettembre.MaxLength = 1
            Me.Columns.Add(Me.dcProSettembre)
            Me.dcCalcolaProroga = New System.Data.DataColumn("CalcolaProroga", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCalcolaProroga.MaxLength = 1
            Me.Columns.Add(Me.dcCalcolaProroga)
            ' The Pr-prefixed columns repeat the types and lengths of DataRifUni, NumVerUni and
            ' the three Uni counters, so values can be copied across without conversion or length
            ' errors.
            Me.dcPrDataRifUni = New System.Data.DataColumn("PrDataRifUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrDataRifUni.MaxLength = 6
            Me.Columns.Add(Me.dcPrDataRifUni)
            Me.dcPrNumVerUni = New System.Data.DataColumn("PrNumVerUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrNumVerUni.MaxLength = 2
            Me.Columns.Add(Me.dcPrNumVerUni)
            Me.dcPrMaggUni = New System.Data.DataColumn("PrMaggUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrMaggUni)
            Me.dcPrNumRateUni = New System.Data.DataColumn("PrNumRateUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrNumRateUni)
            Me.dcPrNumGGUni = New System.Data.DataColumn("PrNumGGUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrNumGGUni)
            ' The Pr DCam trio matches DataRifDCam, NumVerDCam and MaggDCam in type and length.
            Me.dcPrDataRifDCam = New System.Data.DataColumn("PrDataRifDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrDataRifDCam.MaxLength = 6
            Me.Columns.Add(Me.dcPrDataRifDCam)
            Me.dcPrNumVerDCam = New System.Data.DataColumn("PrNumVerDCam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrNumVerDCam.MaxLength = 2
            Me.Columns.Add(Me.dcPrNumVerDCam)
            Me.dcPrMaggDCam = New System.Data.DataColumn("PrMaggDCam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrMaggDCam)
            ' The Pr Irap1 group matches the plain half of the Irap1 block, including its three
            ' Int16 counters.
            Me.dcPrDataRifIrap1 = New System.Data.DataColumn("PrDataRifIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrDataRifIrap1.MaxLength = 6
            Me.Columns.Add(Me.dcPrDataRifIrap1)
            Me.dcPrNumVerIrap1 = New System.Data.DataColumn("PrNumVerIrap1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrNumVerIrap1.MaxLength = 2
            Me.Columns.Add(Me.dcPrNumVerIrap1)
            Me.dcPrMaggIrap1 = New System.Data.DataColumn("PrMaggIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrMaggIrap1)
            Me.dcPrNumRateIrap1 = New System.Data.DataColumn("PrNumRateIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrNumRateIrap1)
            Me.dcPrNumGGIrap1 = New System.Data.DataColumn("PrNumGGIrap1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPrNumGGIrap1)
            ' SbloccaProroga is one more one-character flag, limited like the other flags in the
            ' table.
            Me.dcSbloccaProroga = New System.Data.DataColumn("SbloccaProroga", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSbloccaProroga.MaxLength = 1
            Me.Columns.Add(Me.dcSbloccaProroga)
            ' CreIva is the only Int64 column. An Int16 value widens into it without loss, but
            ' copying CreIva into any Int16 column fails once the value passes 32767; 40000, for
            ' example, would overflow.
            Me.dcCreIva = New System.Data.DataColumn("CreIva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreIva)
            ' Filler03 is a Decimal, unlike the Int16 fillers above. It still takes an ordinal and
            ' is serialized like any other column.
            Me.dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller03)
            ' EsoneroVisto and CovidISA are one-character flags added after the Pr groups, so
            ' their ordinals come after every column above.
            Me.dcEsoneroVisto = New System.Data.DataColumn("EsoneroVisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsoneroVisto.MaxLength = 1
            Me.Columns.Add(Me.dcEsoneroVisto)
            Me.dcCovidISA = New System.Data.DataColumn("CovidISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCovidISA.MaxLength = 1
            Me.Columns.Add(Me.dcCovidISA)
            ' Sys_NumArc allows three characters and has no PK extended property, yet the
            ' constraint at the end includes it in the key. Once that constraint is added it
            ' cannot hold DBNull.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Storico is the last column that carries the PK flag and the fourth part of the
            ' unique key.
            Me.dcSys_Storico = New System.Data.DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Storico.MaxLength = 1
            Me.dcSys_Storico.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcSys_Storico)
            ' With seed 1 and step 1, the first row added to a new table gets Sys_Identity 1, the
            ' next 2, and so on, so callers can leave it unset even though it refuses DBNull. It
            ' is not part of the unique key, so distinct identity values do not stop two rows from
            ' clashing on the key.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic refuses DBNull and has neither AutoIncrement nor a DefaultValue. A row
            ' added without a value here raises NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' DecretoAlluvione and Rinvio2Acc are added after the system columns, so they take the
            ' last two ordinals. Any new column appended later would come after them.
            Me.dcDecretoAlluvione = New System.Data.DataColumn("DecretoAlluvione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDecretoAlluvione.MaxLength = 1
            Me.Columns.Add(Me.dcDecretoAlluvione)
            Me.dcRinvio2Acc = New System.Data.DataColumn("Rinvio2Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRinvio2Acc.MaxLength = 1
            Me.Columns.Add(Me.dcRinvio2Acc)
            ' Passing True as the last argument turns this constraint into the table's primary
            ' key, in the order ChiavePadre, Periodo, Sys_NumArc, Sys_Storico; Rows.Find expects
            ' key values in that same order. It also makes all four columns refuse DBNull. Rows
            ' ("A","B","001","0") and ("A","B","002","0") can coexist because Sys_NumArc differs,
            ' but adding a second ("A","B","001","0") raises ConstraintException. Whether case
            ' differences count follows the table's CaseSensitive setting. It must come after all
            ' four columns are added, because it refers to them.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcF24_100", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcPeriodo, Me.dcSys_NumArc, Me.dcSys_Storico}, True))
        End Sub

    End Class

End Class

Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_138
    Inherits DataSetBase

    Partial Public Class _740_138DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' InitClass builds the whole schema. It creates the identity and contact fields first,
        ''' then the 35 line triplets, then the system columns, and finally the key constraint. The
        ''' column fields are only assigned here, so until it runs every ...Column property returns
        ''' Nothing. No column has an expression, and all of them map to XML elements.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in WriteXml and reads it
            ' back the same way. Changing the mapping changes the XML shape that other readers
            ' expect.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Every string column gets a MaxLength. Assigning a longer string raises an
            ' ArgumentException instead of truncating it, so values must be cut to size before
            ' they are set. For FLAG that means exactly one character or none.
            dcFLAG.MaxLength = 1
            ' Columns get their positions in the order they are added, and WriteXml writes a row's
            ' elements in that order. Counting from 0 among the columns added here, FLAG is 0 and
            ' ChiavePadre through EMail are 1 to 8. Line n takes 3n+6, 3n+7 and 3n+8 for its
            ' description, old amount and corrected amount, and the three system columns end at
            ' 114 to 116. Moving any Add moves every later position.
            Me.Columns.Add(dcFLAG)
            ' ChiavePadre is the first key part, at most 4 characters.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With the table's CaseSensitive setting False, the unique constraint compares strings
            ' without regard to letter case. Keys "ab1" and "AB1" in ChiavePadre then count as the
            ' same value when every other key part matches.
            dcChiavePadre.MaxLength = 4
            ' This PK flag is only an extended property, and ADO.NET does not act on it. What
            ' makes the key unique and non-null is the constraint added at the end of InitClass,
            ' not this flag. If a key column is added or removed, the constraint's column list has
            ' to change along with the flag.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Each Add throws DuplicateNameException if the table already has a column of that
            ' name. Running InitClass a second time on the same instance therefore fails at its
            ' very first Add.
            Me.Columns.Add(dcChiavePadre)
            ' ChiaveCustom is created and capped before its PK marker is added, in the same order
            ' as ChiavePadre. The three string key parts allow 4, 3 and 4 characters, 11 in total.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With a three-character cap, "ABCD" cannot be stored here even though it would fit
            ' both other string key columns.
            dcChiaveCustom.MaxLength = 3
            ' This is the second key part, at most 3 characters. Its marker is likewise only
            ' metadata.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            ' This is the third key part, at most 4 characters. Its marker is likewise only
            ' metadata.
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' The three string key parts now sit at positions 1 to 3, while the two integer key
            ' parts are added only after all 35 triplets. The constraint at the end joins all five
            ' regardless of their positions.
            Me.Columns.Add(dcChiaveMov)
            ' CodFis allows at most 16 characters, so a longer string is rejected on assignment.
            ' Shorter values are accepted, because MaxLength sets no minimum.
            dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFis is not a key column and has no unique constraint of its own, so two rows may
            ' hold the same value.
            dcCodFis.MaxLength = 16
            ' A DataColumn can belong to only one table, so once added here dcCodFis cannot also
            ' be added to another table.
            Me.Columns.Add(dcCodFis)
            ' The surname is capped at 24 characters and the first name below at 20. Longer names
            ' must be shortened before assignment, or the row throws.
            dcCognome = New System.Data.DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 24
            Me.Columns.Add(dcCognome)
            dcNome = New System.Data.DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A 21-character first name is rejected here even though the same text would fit the
            ' 24-character surname column.
            dcNome.MaxLength = 20
            Me.Columns.Add(dcNome)
            ' The phone number is kept as text of at most 14 characters. This preserves leading
            ' zeros and symbols that a numeric column would lose.
            dcTelefono = New System.Data.DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTelefono.MaxLength = 14
            Me.Columns.Add(dcTelefono)
            ' The email address may be up to 50 characters. No format check is made here.
            dcEMail = New System.Data.DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            ' EMail is the last of the eight identity and contact columns after FLAG; the line
            ' triplets start right after it, at position 9.
            Me.Columns.Add(dcEMail)
            ' Righi_1 opens the first of the 35 triplets. Each triplet is an 80-character string
            ' followed by two Int64 amounts, old before corrected, and this order repeats
            ' unchanged for every line number. The row properties read the description as String
            ' and the amounts as Long, which match these types.
            dcRighi_1 = New System.Data.DataColumn("Righi_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_1.MaxLength = 80
            Me.Columns.Add(dcRighi_1)
            ' Amounts are Int64, so they hold whole numbers only, and no length limit applies.
            ' AllowDBNull stays True, which means an amount that was never set is DBNull, not
            ' zero. Readers must test for DBNull before converting it.
            dcSpesaOnereOld_1 = New System.Data.DataColumn("SpesaOnereOld_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_1)
            dcSpesaOnereCorr_1 = New System.Data.DataColumn("SpesaOnereCorr_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Int64 matches the Long used by the row properties, so a whole amount such as 1,250
            ' is stored exactly, up to 9,223,372,036,854,775,807.
            Me.Columns.Add(dcSpesaOnereCorr_1)
            dcRighi_2 = New System.Data.DataColumn("Righi_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_2.MaxLength = 80
            Me.Columns.Add(dcRighi_2)
            dcSpesaOnereOld_2 = New System.Data.DataColumn("SpesaOnereOld_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_2)
            dcSpesaOnereCorr_2 = New System.Data.DataColumn("SpesaOnereCorr_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_2)
            dcRighi_3 = New System.Data.DataColumn("Righi_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_3.MaxLength = 80
            Me.Columns.Add(dcRighi_3)
            dcSpesaOnereOld_3 = New System.Data.DataColumn("SpesaOnereOld_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_3)
            dcSpesaOnereCorr_3 = New System.Data.DataColumn("SpesaOnereCorr_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_3)
            dcRighi_4 = New System.Data.DataColumn("Righi_4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_4.MaxLength = 80
            Me.Columns.Add(dcRighi_4)
            dcSpesaOnereOld_4 = New System.Data.DataColumn("SpesaOnereOld_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_4)
            dcSpesaOnereCorr_4 = New System.Data.DataColumn("SpesaOnereCorr_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_4)
            dcRighi_5 = New System.Data.DataColumn("Righi_5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Righi_5, at position 21, is the column the Righi_5 row property reads and writes
            ' through a member of the same name.
            dcRighi_5.MaxLength = 80
            Me.Columns.Add(dcRighi_5)
            dcSpesaOnereOld_5 = New System.Data.DataColumn("SpesaOnereOld_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_5)
            dcSpesaOnereCorr_5 = New System.Data.DataColumn("SpesaOnereCorr_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_5)
            dcRighi_6 = New System.Data.DataColumn("Righi_6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_6.MaxLength = 80
            Me.Columns.Add(dcRighi_6)
            dcSpesaOnereOld_6 = New System.Data.DataColumn("SpesaOnereOld_6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_6)
            dcSpesaOnereCorr_6 = New System.Data.DataColumn("SpesaOnereCorr_6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_6)
            dcRighi_7 = New System.Data.DataColumn("Righi_7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_7.MaxLength = 80
            Me.Columns.Add(dcRighi_7)
            dcSpesaOnereOld_7 = New System.Data.DataColumn("SpesaOnereOld_7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_7)
            dcSpesaOnereCorr_7 = New System.Data.DataColumn("SpesaOnereCorr_7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_7)
            dcRighi_8 = New System.Data.DataColumn("Righi_8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_8.MaxLength = 80
            Me.Columns.Add(dcRighi_8)
            dcSpesaOnereOld_8 = New System.Data.DataColumn("SpesaOnereOld_8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_8)
            dcSpesaOnereCorr_8 = New System.Data.DataColumn("SpesaOnereCorr_8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_8)
            dcRighi_9 = New System.Data.DataColumn("Righi_9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_9.MaxLength = 80
            Me.Columns.Add(dcRighi_9)
            dcSpesaOnereOld_9 = New System.Data.DataColumn("SpesaOnereOld_9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_9)
            dcSpesaOnereCorr_9 = New System.Data.DataColumn("SpesaOnereCorr_9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_9)
            dcRighi_10 = New System.Data.DataColumn("Righi_10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Line suffixes are not zero-padded, so sorting column names as text puts Righi_10
            ' through Righi_19 before Righi_2. Lookups by name are unaffected, and positions
            ' follow the add order, not the names.
            dcRighi_10.MaxLength = 80
            Me.Columns.Add(dcRighi_10)
            dcSpesaOnereOld_10 = New System.Data.DataColumn("SpesaOnereOld_10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_10)
            dcSpesaOnereCorr_10 = New System.Data.DataColumn("SpesaOnereCorr_10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_10)
            dcRighi_11 = New System.Data.DataColumn("Righi_11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_11.MaxLength = 80
            Me.Columns.Add(dcRighi_11)
            dcSpesaOnereOld_11 = New System.Data.DataColumn("SpesaOnereOld_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_11)
            dcSpesaOnereCorr_11 = New System.Data.DataColumn("SpesaOnereCorr_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_11)
            dcRighi_12 = New System.Data.DataColumn("Righi_12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_12.MaxLength = 80
            Me.Columns.Add(dcRighi_12)
            dcSpesaOnereOld_12 = New System.Data.DataColumn("SpesaOnereOld_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_12)
            dcSpesaOnereCorr_12 = New System.Data.DataColumn("SpesaOnereCorr_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_12)
            dcRighi_13 = New System.Data.DataColumn("Righi_13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' All 35 description columns share the same 80-character cap. Changing it on one line
            ' alone would let that line accept longer text than the others.
            dcRighi_13.MaxLength = 80
            Me.Columns.Add(dcRighi_13)
            dcSpesaOnereOld_13 = New System.Data.DataColumn("SpesaOnereOld_13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_13)
            dcSpesaOnereCorr_13 = New System.Data.DataColumn("SpesaOnereCorr_13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_13)
            dcRighi_14 = New System.Data.DataColumn("Righi_14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_14.MaxLength = 80
            Me.Columns.Add(dcRighi_14)
            dcSpesaOnereOld_14 = New System.Data.DataColumn("SpesaOnereOld_14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_14)
            dcSpesaOnereCorr_14 = New System.Data.DataColumn("SpesaOnereCorr_14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_14)
            dcRighi_15 = New System.Data.DataColumn("Righi_15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_15.MaxLength = 80
            Me.Columns.Add(dcRighi_15)
            dcSpesaOnereOld_15 = New System.Data.DataColumn("SpesaOnereOld_15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_15)
            dcSpesaOnereCorr_15 = New System.Data.DataColumn("SpesaOnereCorr_15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_15)
            dcRighi_16 = New System.Data.DataColumn("Righi_16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_16.MaxLength = 80
            Me.Columns.Add(dcRighi_16)
            dcSpesaOnereOld_16 = New System.Data.DataColumn("SpesaOnereOld_16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_16)
            dcSpesaOnereCorr_16 = New System.Data.DataColumn("SpesaOnereCorr_16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_16)
            dcRighi_17 = New System.Data.DataColumn("Righi_17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_17.MaxLength = 80
            Me.Columns.Add(dcRighi_17)
            dcSpesaOnereOld_17 = New System.Data.DataColumn("SpesaOnereOld_17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_17)
            dcSpesaOnereCorr_17 = New System.Data.DataColumn("SpesaOnereCorr_17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_17)
            dcRighi_18 = New System.Data.DataColumn("Righi_18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_18.MaxLength = 80
            Me.Columns.Add(dcRighi_18)
            dcSpesaOnereOld_18 = New System.Data.DataColumn("SpesaOnereOld_18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_18)
            dcSpesaOnereCorr_18 = New System.Data.DataColumn("SpesaOnereCorr_18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_18)
            dcRighi_19 = New System.Data.DataColumn("Righi_19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_19.MaxLength = 80
            Me.Columns.Add(dcRighi_19)
            dcSpesaOnereOld_19 = New System.Data.DataColumn("SpesaOnereOld_19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_19)
            dcSpesaOnereCorr_19 = New System.Data.DataColumn("SpesaOnereCorr_19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_19)
            dcRighi_20 = New System.Data.DataColumn("Righi_20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_20.MaxLength = 80
            Me.Columns.Add(dcRighi_20)
            dcSpesaOnereOld_20 = New System.Data.DataColumn("SpesaOnereOld_20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_20)
            dcSpesaOnereCorr_20 = New System.Data.DataColumn("SpesaOnereCorr_20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_20)
            dcRighi_21 = New System.Data.DataColumn("Righi_21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_21.MaxLength = 80
            Me.Columns.Add(dcRighi_21)
            dcSpesaOnereOld_21 = New System.Data.DataColumn("SpesaOnereOld_21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_21)
            dcSpesaOnereCorr_21 = New System.Data.DataColumn("SpesaOnereCorr_21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_21)
            dcRighi_22 = New System.Data.DataColumn("Righi_22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_22.MaxLength = 80
            Me.Columns.Add(dcRighi_22)
            dcSpesaOnereOld_22 = New System.Data.DataColumn("SpesaOnereOld_22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_22)
            dcSpesaOnereCorr_22 = New System.Data.DataColumn("SpesaOnereCorr_22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_22)
            dcRighi_23 = New System.Data.DataColumn("Righi_23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_23.MaxLength = 80
            Me.Columns.Add(dcRighi_23)
            dcSpesaOnereOld_23 = New System.Data.DataColumn("SpesaOnereOld_23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_23)
            dcSpesaOnereCorr_23 = New System.Data.DataColumn("SpesaOnereCorr_23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_23)
            dcRighi_24 = New System.Data.DataColumn("Righi_24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_24.MaxLength = 80
            Me.Columns.Add(dcRighi_24)
            dcSpesaOnereOld_24 = New System.Data.DataColumn("SpesaOnereOld_24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_24)
            dcSpesaOnereCorr_24 = New System.Data.DataColumn("SpesaOnereCorr_24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_24)
            dcRighi_25 = New System.Data.DataColumn("Righi_25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_25.MaxLength = 80
            Me.Columns.Add(dcRighi_25)
            dcSpesaOnereOld_25 = New System.Data.DataColumn("SpesaOnereOld_25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_25)
            dcSpesaOnereCorr_25 = New System.Data.DataColumn("SpesaOnereCorr_25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_25)
            dcRighi_26 = New System.Data.DataColumn("Righi_26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_26.MaxLength = 80
            Me.Columns.Add(dcRighi_26)
            dcSpesaOnereOld_26 = New System.Data.DataColumn("SpesaOnereOld_26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_26)
            dcSpesaOnereCorr_26 = New System.Data.DataColumn("SpesaOnereCorr_26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_26)
            dcRighi_27 = New System.Data.DataColumn("Righi_27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_27.MaxLength = 80
            Me.Columns.Add(dcRighi_27)
            dcSpesaOnereOld_27 = New System.Data.DataColumn("SpesaOnereOld_27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_27)
            dcSpesaOnereCorr_27 = New System.Data.DataColumn("SpesaOnereCorr_27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_27)
            dcRighi_28 = New System.Data.DataColumn("Righi_28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_28.MaxLength = 80
            Me.Columns.Add(dcRighi_28)
            dcSpesaOnereOld_28 = New System.Data.DataColumn("SpesaOnereOld_28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_28)
            dcSpesaOnereCorr_28 = New System.Data.DataColumn("SpesaOnereCorr_28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_28)
            dcRighi_29 = New System.Data.DataColumn("Righi_29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_29.MaxLength = 80
            Me.Columns.Add(dcRighi_29)
            dcSpesaOnereOld_29 = New System.Data.DataColumn("SpesaOnereOld_29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_29)
            dcSpesaOnereCorr_29 = New System.Data.DataColumn("SpesaOnereCorr_29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_29)
            dcRighi_30 = New System.Data.DataColumn("Righi_30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_30.MaxLength = 80
            Me.Columns.Add(dcRighi_30)
            dcSpesaOnereOld_30 = New System.Data.DataColumn("SpesaOnereOld_30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_30)
            dcSpesaOnereCorr_30 = New System.Data.DataColumn("SpesaOnereCorr_30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_30)
            dcRighi_31 = New System.Data.DataColumn("Righi_31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_31.MaxLength = 80
            Me.Columns.Add(dcRighi_31)
            dcSpesaOnereOld_31 = New System.Data.DataColumn("SpesaOnereOld_31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_31)
            dcSpesaOnereCorr_31 = New System.Data.DataColumn("SpesaOnereCorr_31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_31)
            dcRighi_32 = New System.Data.DataColumn("Righi_32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_32.MaxLength = 80
            Me.Columns.Add(dcRighi_32)
            dcSpesaOnereOld_32 = New System.Data.DataColumn("SpesaOnereOld_32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_32)
            dcSpesaOnereCorr_32 = New System.Data.DataColumn("SpesaOnereCorr_32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_32)
            dcRighi_33 = New System.Data.DataColumn("Righi_33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_33.MaxLength = 80
            Me.Columns.Add(dcRighi_33)
            dcSpesaOnereOld_33 = New System.Data.DataColumn("SpesaOnereOld_33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_33)
            dcSpesaOnereCorr_33 = New System.Data.DataColumn("SpesaOnereCorr_33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_33)
            dcRighi_34 = New System.Data.DataColumn("Righi_34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRighi_34.MaxLength = 80
            Me.Columns.Add(dcRighi_34)
            dcSpesaOnereOld_34 = New System.Data.DataColumn("SpesaOnereOld_34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_34)
            dcSpesaOnereCorr_34 = New System.Data.DataColumn("SpesaOnereCorr_34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereCorr_34)
            dcRighi_35 = New System.Data.DataColumn("Righi_35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Righi_35 is the last description, at position 111. Inserting another triplet here
            ' would shift the three system columns up by three positions, which also changes where
            ' they appear in WriteXml output.
            dcRighi_35.MaxLength = 80
            Me.Columns.Add(dcRighi_35)
            dcSpesaOnereOld_35 = New System.Data.DataColumn("SpesaOnereOld_35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesaOnereOld_35)
            dcSpesaOnereCorr_35 = New System.Data.DataColumn("SpesaOnereCorr_35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpesaOnereCorr_35, at position 113, closes the triplets. With the system columns,
            ' the table ends with 117 columns in all: 9 leading, 105 in triplets and 3 system
            ' ones.
            Me.Columns.Add(dcSpesaOnereCorr_35)
            ' Sys_Identity is not part of the key or the unique constraint, so two rows with the
            ' same identity value are not rejected here. Its values are numbered inside this table
            ' instance, and no database generates them.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment normally fills this column, so the null ban only matters when a
            ' caller assigns DBNull explicitly.
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next number, starting at 1 and rising by 1. For example, three
            ' NewRow calls on an empty table give 1, 2 and 3. A row added with a larger explicit
            ' value moves the counter past that value.
            dcSys_Identity.AutoIncrement = True
            ' A seed of 1 makes the first row get 1 instead of the default seed 0.
            dcSys_Identity.AutoIncrementSeed = 1
            ' ADO.NET rejects a step of 0, so the step must stay non-zero; with 1 the numbers are
            ' consecutive.
            dcSys_Identity.AutoIncrementStep = 1
            ' The counter keeps rising as rows are added, and a deleted row's number is not
            ' reused. If row 3 of rows 1, 2 and 3 is deleted and another row is added, the
            ' remaining numbers are 1, 2 and 4.
            Me.Columns.Add(dcSys_Identity)
            ' AllowDBNull is not set to False here, yet the primary-key constraint below makes
            ' this column non-nullable. Set it before the row is added.
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Int32 with no auto-increment and no default, so each value comes from the caller and
            ' must lie between -2,147,483,648 and 2,147,483,647.
            Me.Columns.Add(dcSys_ProcessId)
            ' This column is also made non-nullable by the primary-key constraint below. Together
            ' with Sys_ProcessId it scopes the other keys to one process and user.
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Like Sys_ProcessId, this Int32 column has no default and no auto-increment, so
            ' callers must supply its value on every new row.
            Me.Columns.Add(dcSys_UserNumber)

            ' This is the table's primary key, because the last argument marks the constraint as
            ' primary. Adding it makes all five columns non-nullable, so a row without a process
            ' or user number is rejected. A second row with the same five values raises a
            ' ConstraintException while constraints are enforced. Because the process and user
            ' numbers are part of the key, the same ChiavePadre, ChiaveCustom and ChiaveMov can
            ' appear once for each process and user pair. This line must follow every Columns.Add
            ' above it, because a constraint can only use columns that already belong to this
            ' table.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_138", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))


        End Sub

#Region "Columns"

        ''' <summary>
        ''' These properties return the column objects created in InitClass. Using them avoids
        ''' looking columns up by name string, so a misspelled name fails at compile time instead of
        ''' at run time.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Returns the field itself, not a copy. A change made through it, such as a new
                ' MaxLength, alters the schema for the whole table.
                Return dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' This is a key column. Values set through it are checked against the unique constraint
        ''' when the row is added.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' This is the second key column. Because the constraint is the primary key,
                ' DataRowCollection.Find on this table expects five values in the order
                ' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber.
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                ' Third key column, capped at 4 characters. Its values are compared under the same
                ' case rule as the other string keys.
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                ' The CodFis column holds strings of at most 16 characters, with no format check
                ' by the column.
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property CognomeColumn() As System.Data.DataColumn
            Get
                Return dcCognome
            End Get
        End Property
        Public ReadOnly Property NomeColumn() As System.Data.DataColumn
            Get
                Return dcNome
            End Get
        End Property
        Public ReadOnly Property TelefonoColumn() As System.Data.DataColumn
            Get
                Return dcTelefono
            End Get
        End Property
        Public ReadOnly Property EMailColumn() As System.Data.DataColumn
            Get
                ' The EMail column, at position 8, the last before the line triplets.
                Return dcEMail
            End Get
        End Property
        ''' <summary>
        ''' The accessors follow the triplet order from InitClass: the description first, then the
        ''' previous amount, then the current amount.
        ''' </summary>
        Public ReadOnly Property Righi_1Column() As System.Data.DataColumn
            Get
                Return dcRighi_1
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_1Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_1
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_1Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_1
            End Get
        End Property
        Public ReadOnly Property Righi_2Column() As System.Data.DataColumn
            Get
                Return dcRighi_2
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_2Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_2
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_2Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_2
            End Get
        End Property
        Public ReadOnly Property Righi_3Column() As System.Data.DataColumn
            Get
                Return dcRighi_3
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_3Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_3
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_3Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_3
            End Get
        End Property
        Public ReadOnly Property Righi_4Column() As System.Data.DataColumn
            Get
                Return dcRighi_4
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_4Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_4
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_4Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_4
            End Get
        End Property
        Public ReadOnly Property Righi_5Column() As System.Data.DataColumn
            Get
                Return dcRighi_5
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_5Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_5
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_5Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_5
            End Get
        End Property
        Public ReadOnly Property Righi_6Column() As System.Data.DataColumn
            Get
                Return dcRighi_6
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_6Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_6
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_6Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_6
            End Get
        End Property
        Public ReadOnly Property Righi_7Column() As System.Data.DataColumn
            Get
                Return dcRighi_7
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_7Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_7
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_7Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_7
            End Get
        End Property
        Public ReadOnly Property Righi_8Column() As System.Data.DataColumn
            Get
                Return dcRighi_8
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_8Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_8
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_8Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_8
            End Get
        End Property
        Public ReadOnly Property Righi_9Column() As System.Data.DataColumn
            Get
                Return dcRighi_9
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_9Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_9
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_9Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_9
            End Get
        End Property
        Public ReadOnly Property Righi_10Column() As System.Data.DataColumn
            Get
                Return dcRighi_10
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_10Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_10
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_10Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_10
            End Get
        End Property
        Public ReadOnly Property Righi_11Column() As System.Data.DataColumn
            Get
                Return dcRighi_11
            End Get
        End Property
        Public ReadOnly Property SpesaOnereOld_11Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereOld_11
            End Get
        End Property
        Public ReadOnly Property SpesaOnereCorr_11Column() As System.Data.DataColumn
            Get
                Return dcSpesaOnereCorr_11
            End Get
        End Property
        Public ReadOnly Property Righi_12Column() As System.Data.DataColumn
            Get
                Return dcRighi_12
            End Get
        End Property

#End Region


    End Class

End Class

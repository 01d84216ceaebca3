' Defines a DataTable whose schema is built entirely in code. InitClass appends 149 columns in a
' fixed order, gives every string column a length limit, and tags three key columns with a "PK"
' extended property. It then sets up an in-memory auto-numbered identity column. Last, it adds a
' five-column unique constraint that becomes the table's primary key. The read-only Column
' properties return the DataColumn objects InitClass stored, so they are meaningful only after
' InitClass has run. Rows must then satisfy the lengths, types and key rule that InitClass set.
Partial Public Class ds740_116
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_116DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema in one pass. Each step creates a DataColumn with no expression, so
        ''' values are stored rather than computed, and with Element mapping, so the column
        ''' serializes as a child XML element. It may set limits, then appends the column. The
        ''' constraint comes last because all five of its columns must already be in the table.
        ''' Running this twice on one table fails, because Columns.Add throws DuplicateNameException
        ''' for a name that already exists.
        ''' </summary>
        Private Sub InitClass()
            ' Columns.Add appends, so ordinals follow call order: FLAG is 0, DatVar 1 and OraVar
            ' 2. Moving or inserting a call shifts every later ordinal, and with it any code that
            ' reads rows by index.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns. Storing a two-character string in FLAG
            ' throws ArgumentException, while a one-character value or DBNull is accepted. Every
            ' string column in this table gets such a limit.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            ' The same limit applies here: a seven-character value in DatVar is rejected, and so
            ' is a five-character value in OraVar, whose limit is 4.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' The three key columns allow 4, 3 and 4 characters, so a ChiaveCustom value such as
            ' "X001" (four characters) throws even though it would fit in the other two.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata kept in the column's ExtendedProperties and enforces
            ' nothing by itself. Uniqueness comes from the constraint at the end of InitClass,
            ' which joins these three columns with Sys_ProcessId and Sys_UserNumber.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' R1CodAzINPS allows 10 characters, while R2CodAzINPS and R3CodAzINPS allow 17.
            ' Copying a value longer than 10 characters from either of those into this column
            ' throws.
            dcR1CodAzINPS = New System.Data.DataColumn("R1CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR1CodAzINPS.MaxLength = 10
            MyBase.Columns.Add(dcR1CodAzINPS)
            ' Int16 columns (R1AttPart, both TipoIscritto columns, the R5 code columns) hold
            ' -32768 to 32767. A value such as 40000 cannot be converted, so the assignment
            ' throws.
            dcR1AttPart = New System.Data.DataColumn("R1AttPart", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1AttPart)
            ' R1QuoPart is the only Decimal column and therefore the only numeric column here that
            ' keeps a fractional part. All other numeric columns are Int16, Int32 or Int64.
            dcR1QuoPart = New System.Data.DataColumn("R1QuoPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1QuoPart)
            ' The R2 block starts at ordinal 10: eleven leading columns, then 25 ImpCol columns.
            ' The R3 block at ordinal 46 repeats it column for column with the same types and
            ' lengths, so matching columns sit 36 ordinals apart; for example, R2TipoIscritto is
            ' 10 and R3TipoIscritto is 46.
            dcR2TipoIscritto = New System.Data.DataColumn("R2TipoIscritto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2TipoIscritto)
            dcR2CodFis = New System.Data.DataColumn("R2CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2CodFis.MaxLength = 16
            MyBase.Columns.Add(dcR2CodFis)
            dcR2CodAzINPS = New System.Data.DataColumn("R2CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2CodAzINPS.MaxLength = 17
            MyBase.Columns.Add(dcR2CodAzINPS)
            ' Int64 columns store whole numbers only. Most amount-like columns below use this
            ' type.
            dcR2Red = New System.Data.DataColumn("R2Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2Red)
            dcR2QuotaComp = New System.Data.DataColumn("R2QuotaComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2QuotaComp)
            ' PerDal and PerAl, like DecDal and DecAl, are two-character strings rather than
            ' numbers, so they compare as text. "09" sorts before "10", but "9" sorts after "10",
            ' so values of mixed width order unexpectedly.
            dcR2PerDal = New System.Data.DataColumn("R2PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2PerDal.MaxLength = 2
            MyBase.Columns.Add(dcR2PerDal)
            dcR2PerAl = New System.Data.DataColumn("R2PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2PerAl.MaxLength = 2
            MyBase.Columns.Add(dcR2PerAl)
            dcR2NoAnz = New System.Data.DataColumn("R2NoAnz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2NoAnz.MaxLength = 1
            MyBase.Columns.Add(dcR2NoAnz)
            dcR2Tipo = New System.Data.DataColumn("R2Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2Tipo.MaxLength = 1
            MyBase.Columns.Add(dcR2Tipo)
            dcR2DecDal = New System.Data.DataColumn("R2DecDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2DecDal.MaxLength = 2
            MyBase.Columns.Add(dcR2DecDal)
            dcR2DecAl = New System.Data.DataColumn("R2DecAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2DecAl.MaxLength = 2
            MyBase.Columns.Add(dcR2DecAl)
            ' ImpCol10 through ImpCol22 take consecutive ordinals 21 to 33, and ImpCol24 follows
            ' at 34. No ImpCol23 is created, and ImpCol27 is not created inside this run.
            dcR2ImpCol10 = New System.Data.DataColumn("R2ImpCol10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol10)
            dcR2ImpCol11 = New System.Data.DataColumn("R2ImpCol11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol11)
            dcR2ImpCol12 = New System.Data.DataColumn("R2ImpCol12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol12)
            dcR2ImpCol13 = New System.Data.DataColumn("R2ImpCol13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol13)
            dcR2ImpCol14 = New System.Data.DataColumn("R2ImpCol14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol14)
            dcR2ImpCol15 = New System.Data.DataColumn("R2ImpCol15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol15)
            dcR2ImpCol16 = New System.Data.DataColumn("R2ImpCol16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol16)
            dcR2ImpCol17 = New System.Data.DataColumn("R2ImpCol17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol17)
            dcR2ImpCol18 = New System.Data.DataColumn("R2ImpCol18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol18)
            dcR2ImpCol19 = New System.Data.DataColumn("R2ImpCol19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol19)
            dcR2ImpCol20 = New System.Data.DataColumn("R2ImpCol20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol20)
            dcR2ImpCol21 = New System.Data.DataColumn("R2ImpCol21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol21)
            dcR2ImpCol22 = New System.Data.DataColumn("R2ImpCol22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol22)
            dcR2ImpCol24 = New System.Data.DataColumn("R2ImpCol24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol24)
            dcR2ImpCol25 = New System.Data.DataColumn("R2ImpCol25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol25)
            dcR2ImpCol26 = New System.Data.DataColumn("R2ImpCol26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol26)
            ' ImpCol28 (ordinal 37) directly follows ImpCol26 (36), because R2ImpCol27 is appended
            ' much later, after R7.
            dcR2ImpCol28 = New System.Data.DataColumn("R2ImpCol28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol28)
            dcR2ImpCol29 = New System.Data.DataColumn("R2ImpCol29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol29)
            dcR2ImpCol30 = New System.Data.DataColumn("R2ImpCol30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol30)
            dcR2ImpCol31 = New System.Data.DataColumn("R2ImpCol31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol31)
            dcR2ImpCol32 = New System.Data.DataColumn("R2ImpCol32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol32)
            dcR2ImpCol33 = New System.Data.DataColumn("R2ImpCol33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol33)
            dcR2ImpCol34 = New System.Data.DataColumn("R2ImpCol34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol34)
            dcR2ImpCol35 = New System.Data.DataColumn("R2ImpCol35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol35)
            dcR2ImpCol36 = New System.Data.DataColumn("R2ImpCol36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol36)
            ' The R3 block starts at ordinal 46 and runs to R3ImpCol36 at 81, mirroring R2 with
            ' the same gaps at 23 and 27.
            dcR3TipoIscritto = New System.Data.DataColumn("R3TipoIscritto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3TipoIscritto)
            dcR3CodFis = New System.Data.DataColumn("R3CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3CodFis.MaxLength = 16
            MyBase.Columns.Add(dcR3CodFis)
            dcR3CodAzINPS = New System.Data.DataColumn("R3CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3CodAzINPS.MaxLength = 17
            MyBase.Columns.Add(dcR3CodAzINPS)
            dcR3Red = New System.Data.DataColumn("R3Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3Red)
            dcR3QuotaComp = New System.Data.DataColumn("R3QuotaComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3QuotaComp)
            dcR3PerDal = New System.Data.DataColumn("R3PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3PerDal.MaxLength = 2
            MyBase.Columns.Add(dcR3PerDal)
            dcR3PerAl = New System.Data.DataColumn("R3PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3PerAl.MaxLength = 2
            MyBase.Columns.Add(dcR3PerAl)
            dcR3NoAnz = New System.Data.DataColumn("R3NoAnz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3NoAnz.MaxLength = 1
            MyBase.Columns.Add(dcR3NoAnz)
            dcR3Tipo = New System.Data.DataColumn("R3Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3Tipo.MaxLength = 1
            MyBase.Columns.Add(dcR3Tipo)
            dcR3DecDal = New System.Data.DataColumn("R3DecDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3DecDal.MaxLength = 2
            MyBase.Columns.Add(dcR3DecDal)
            dcR3DecAl = New System.Data.DataColumn("R3DecAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3DecAl.MaxLength = 2
            MyBase.Columns.Add(dcR3DecAl)
            dcR3ImpCol10 = New System.Data.DataColumn("R3ImpCol10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol10)
            dcR3ImpCol11 = New System.Data.DataColumn("R3ImpCol11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol11)
            dcR3ImpCol12 = New System.Data.DataColumn("R3ImpCol12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol12)
            dcR3ImpCol13 = New System.Data.DataColumn("R3ImpCol13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol13)
            dcR3ImpCol14 = New System.Data.DataColumn("R3ImpCol14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol14)
            dcR3ImpCol15 = New System.Data.DataColumn("R3ImpCol15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol15)
            dcR3ImpCol16 = New System.Data.DataColumn("R3ImpCol16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol16)
            dcR3ImpCol17 = New System.Data.DataColumn("R3ImpCol17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol17)
            dcR3ImpCol18 = New System.Data.DataColumn("R3ImpCol18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol18)
            dcR3ImpCol19 = New System.Data.DataColumn("R3ImpCol19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol19)
            dcR3ImpCol20 = New System.Data.DataColumn("R3ImpCol20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol20)
            dcR3ImpCol21 = New System.Data.DataColumn("R3ImpCol21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol21)
            dcR3ImpCol22 = New System.Data.DataColumn("R3ImpCol22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol22)
            dcR3ImpCol24 = New System.Data.DataColumn("R3ImpCol24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol24)
            dcR3ImpCol25 = New System.Data.DataColumn("R3ImpCol25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol25)
            dcR3ImpCol26 = New System.Data.DataColumn("R3ImpCol26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol26)
            dcR3ImpCol28 = New System.Data.DataColumn("R3ImpCol28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol28)
            dcR3ImpCol29 = New System.Data.DataColumn("R3ImpCol29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol29)
            dcR3ImpCol30 = New System.Data.DataColumn("R3ImpCol30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol30)
            dcR3ImpCol31 = New System.Data.DataColumn("R3ImpCol31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol31)
            dcR3ImpCol32 = New System.Data.DataColumn("R3ImpCol32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol32)
            dcR3ImpCol33 = New System.Data.DataColumn("R3ImpCol33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol33)
            dcR3ImpCol34 = New System.Data.DataColumn("R3ImpCol34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol34)
            dcR3ImpCol35 = New System.Data.DataColumn("R3ImpCol35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol35)
            dcR3ImpCol36 = New System.Data.DataColumn("R3ImpCol36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol36)
            ' The four R4 columns are Int64 and take ordinals 82 to 85.
            dcR4_Tot = New System.Data.DataColumn("R4_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR4_Tot)
            dcR4_Vers = New System.Data.DataColumn("R4_Vers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR4_Vers)
            dcR4_Rimb = New System.Data.DataColumn("R4_Rimb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR4_Rimb)
            dcR4_Comp = New System.Data.DataColumn("R4_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR4_Comp)
            ' R5 stores five pairs of an Int16 code and an Int64 amount at ordinals 86 to 95. The
            ' first pair has no suffix and the rest end in _2 to _5.
            dcR5CodiceReddito = New System.Data.DataColumn("R5CodiceReddito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceReddito)
            dcR5Reddito = New System.Data.DataColumn("R5Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Reddito)
            dcR5CodiceReddito_2 = New System.Data.DataColumn("R5CodiceReddito_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceReddito_2)
            dcR5Reddito_2 = New System.Data.DataColumn("R5Reddito_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Reddito_2)
            dcR5CodiceReddito_3 = New System.Data.DataColumn("R5CodiceReddito_3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceReddito_3)
            dcR5Reddito_3 = New System.Data.DataColumn("R5Reddito_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Reddito_3)
            dcR5CodiceReddito_4 = New System.Data.DataColumn("R5CodiceReddito_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceReddito_4)
            dcR5Reddito_4 = New System.Data.DataColumn("R5Reddito_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Reddito_4)
            dcR5CodiceReddito_5 = New System.Data.DataColumn("R5CodiceReddito_5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceReddito_5)
            dcR5Reddito_5 = New System.Data.DataColumn("R5Reddito_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Reddito_5)
            dcR5Red = New System.Data.DataColumn("R5Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Red)
            dcR5PerDal = New System.Data.DataColumn("R5PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5PerDal.MaxLength = 2
            MyBase.Columns.Add(dcR5PerDal)
            dcR5PerAl = New System.Data.DataColumn("R5PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5PerAl.MaxLength = 2
            MyBase.Columns.Add(dcR5PerAl)
            dcR5Codice = New System.Data.DataColumn("R5Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5Codice.MaxLength = 1
            MyBase.Columns.Add(dcR5Codice)
            dcR5Dov = New System.Data.DataColumn("R5Dov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Dov)
            dcR5Vers = New System.Data.DataColumn("R5Vers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5Vers)
            ' R5CodiceContrSosp and R5ContrSosp follow the same pattern of an Int16 code with an
            ' Int64 amount, at ordinals 102 and 103.
            dcR5CodiceContrSosp = New System.Data.DataColumn("R5CodiceContrSosp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5CodiceContrSosp)
            dcR5ContrSosp = New System.Data.DataColumn("R5ContrSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5ContrSosp)
            dcR6c1 = New System.Data.DataColumn("R6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR6c1)
            dcR6c2 = New System.Data.DataColumn("R6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR6c2)
            dcR7 = New System.Data.DataColumn("R7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR7)
            ' R2ImpCol27 and R3ImpCol27 are appended here, at ordinals 107 and 108, rather than
            ' inside their blocks. Access by name is unaffected, but anything that walks the
            ' columns by position meets them after R7.
            dcR2ImpCol27 = New System.Data.DataColumn("R2ImpCol27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2ImpCol27)
            dcR3ImpCol27 = New System.Data.DataColumn("R3ImpCol27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3ImpCol27)
            dcR8c1 = New System.Data.DataColumn("R8c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR8c1)
            dcR8c2 = New System.Data.DataColumn("R8c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR8c2)
            dcR8c3 = New System.Data.DataColumn("R8c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR8c3)
            ' Filler01 and Filler02, at ordinals 112 and 113, are created like every other Int64
            ' column; nothing in InitClass treats them differently.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)
            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)
            dcR9c1 = New System.Data.DataColumn("R9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c1)
            dcR9c2 = New System.Data.DataColumn("R9c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c2)
            dcR9c3 = New System.Data.DataColumn("R9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c3)
            dcR9c4 = New System.Data.DataColumn("R9c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c4)
            ' R9c5, R9c6 and R9c7 are strings with limits of 6, 6 and 1 characters, set among the
            ' Int64 R9 columns. Code that handles R9c1 to R9c9 as one numeric range must allow for
            ' this.
            dcR9c5 = New System.Data.DataColumn("R9c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c5.MaxLength = 6
            MyBase.Columns.Add(dcR9c5)
            dcR9c6 = New System.Data.DataColumn("R9c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c6.MaxLength = 6
            MyBase.Columns.Add(dcR9c6)
            dcR9c7 = New System.Data.DataColumn("R9c7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR9c7.MaxLength = 1
            MyBase.Columns.Add(dcR9c7)
            dcR9c8 = New System.Data.DataColumn("R9c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c8)
            dcR9c9 = New System.Data.DataColumn("R9c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR9c9)
            dcR10 = New System.Data.DataColumn("R10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR10)
            dcR11c1 = New System.Data.DataColumn("R11c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR11c1)
            dcR11c2 = New System.Data.DataColumn("R11c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR11c2)
            dcR11c3 = New System.Data.DataColumn("R11c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR11c3)
            ' R1RedEffQuota is a one-character string at ordinal 127.
            dcR1RedEffQuota = New System.Data.DataColumn("R1RedEffQuota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR1RedEffQuota.MaxLength = 1
            MyBase.Columns.Add(dcR1RedEffQuota)
            dcR2RedCPB = New System.Data.DataColumn("R2RedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2RedCPB)
            dcR2RedMistaCPB = New System.Data.DataColumn("R2RedMistaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2RedMistaCPB)
            ' R2RedEffettivo and R3RedEffettivo are one-character strings, while R5RedEffettivo
            ' below is Int64. A shared name suffix does not mean a shared type, and values do not
            ' move between them without conversion.
            dcR2RedEffettivo = New System.Data.DataColumn("R2RedEffettivo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR2RedEffettivo.MaxLength = 1
            MyBase.Columns.Add(dcR2RedEffettivo)
            dcR3RedCPB = New System.Data.DataColumn("R3RedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3RedCPB)
            dcR3RedMistaCPB = New System.Data.DataColumn("R3RedMistaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3RedMistaCPB)
            dcR3RedEffettivo = New System.Data.DataColumn("R3RedEffettivo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR3RedEffettivo.MaxLength = 1
            MyBase.Columns.Add(dcR3RedEffettivo)
            ' R5BaseImp is a one-character string at ordinal 134, next to Int64 siblings.
            dcR5BaseImp = New System.Data.DataColumn("R5BaseImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR5BaseImp.MaxLength = 1
            MyBase.Columns.Add(dcR5BaseImp)
            dcR5RedCPB = New System.Data.DataColumn("R5RedCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5RedCPB)
            dcR5RedEffettivo = New System.Data.DataColumn("R5RedEffettivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5RedEffettivo)
            dcR5RedMisto = New System.Data.DataColumn("R5RedMisto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR5RedMisto)
            ' R12c1 to R12c8 take ordinals 138 to 145. They are the last data columns before the
            ' three Sys_ columns.
            dcR12c1 = New System.Data.DataColumn("R12c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c1)
            dcR12c2 = New System.Data.DataColumn("R12c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c2)
            dcR12c3 = New System.Data.DataColumn("R12c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c3)
            dcR12c4 = New System.Data.DataColumn("R12c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c4)
            dcR12c5 = New System.Data.DataColumn("R12c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c5)
            dcR12c6 = New System.Data.DataColumn("R12c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c6)
            dcR12c7 = New System.Data.DataColumn("R12c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c7)
            dcR12c8 = New System.Data.DataColumn("R12c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR12c8)
            ' Sys_Identity is Int32 at ordinal 146.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' DBNull is refused here. AutoIncrement fills the value when a row is created through
            ' the table, so ordinary adds satisfy this rule without setting the column.
            dcSys_Identity.AllowDBNull = False
            ' The DataTable generates these numbers in memory. With seed 1 and step 1, the first
            ' new row gets 1, the second 2 and the third 3. Sys_Identity is not part of the unique
            ' constraint, so it plays no role in deciding duplicates.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = CType(1, Long)
            dcSys_Identity.AutoIncrementStep = CType(1, Long)
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber get no settings here. They still become
            ' non-nullable once the primary-key constraint below includes them.
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The True flag makes this constraint the table's primary key, so all five columns
            ' refuse DBNull. Take two rows with ChiavePadre "A001", ChiaveCustom "X01", ChiaveMov
            ' "0001", process 5 and user 7: adding the second throws ConstraintException. Change
            ' its user to 8 and it is accepted, so the same three-part key can appear once for
            ' each process and user pair.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_116", New System.Data.DataColumn() {
                    dcChiavePadre,
                    dcChiaveCustom,
                    dcChiaveMov,
                    dcSys_ProcessId,
                    dcSys_UserNumber}, True))

        End Sub

#Region "Column get"
        ''' <summary>
        ''' Each Column property returns the DataColumn object InitClass stored, so
        ''' row(table.FLAGColumn) reaches the column without a name lookup. FLAG is ordinal 0 with a
        ''' one-character limit.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar is ordinal 1, a string of up to 6 characters.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OraVar is ordinal 2, a string of up to 4 characters.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit is ordinal 3 with a one-character limit, the same as FLAG.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is ordinal 4 and the first column of the five-column primary key, so it
        ''' cannot hold DBNull.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is ordinal 5, limited to 3 characters, and part of the primary key.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' ChiaveMov is ordinal 6, limited to 4 characters, and the last of the three "PK"-tagged
        ''' columns.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' R1CodAzINPS is ordinal 7, with a 10-character limit, shorter than its R2 and R3
        ''' counterparts.
        ''' </summary>
        Public ReadOnly Property R1CodAzINPSColumn() As System.Data.DataColumn
            Get
                Return dcR1CodAzINPS
            End Get
        End Property

        ''' <summary>
        ''' R1AttPart is ordinal 8 and holds an Int16 value, so it accepts only -32768 to 32767.
        ''' </summary>
        Public ReadOnly Property R1AttPartColumn() As System.Data.DataColumn
            Get
                Return dcR1AttPart
            End Get
        End Property

        ''' <summary>
        ''' R1QuoPart is ordinal 9 and the only Decimal column, so values read through it keep any
        ''' fractional part.
        ''' </summary>
        Public ReadOnly Property R1QuoPartColumn() As System.Data.DataColumn
            Get
                Return dcR1QuoPart
            End Get
        End Property

        ''' <summary>
        ''' R2TipoIscritto is ordinal 10 and Int16, matched by R3TipoIscritto 36 ordinals later.
        ''' </summary>
        Public ReadOnly Property R2TipoIscrittoColumn() As System.Data.DataColumn
            Get
                Return dcR2TipoIscritto
            End Get
        End Property

        ''' <summary>
        ''' R2CodFis is ordinal 11, limited to 16 characters, the same as R3CodFis.
        ''' </summary>
        Public ReadOnly Property R2CodFisColumn() As System.Data.DataColumn
            Get
                Return dcR2CodFis
            End Get
        End Property

        ''' <summary>
        ''' R2CodAzINPS is ordinal 12 and limited to 17 characters, so values valid here can be too
        ''' long for R1CodAzINPS.
        ''' </summary>
        Public ReadOnly Property R2CodAzINPSColumn() As System.Data.DataColumn
            Get
                Return dcR2CodAzINPS
            End Get
        End Property

#End Region 'Column Get


    End Class


End Class

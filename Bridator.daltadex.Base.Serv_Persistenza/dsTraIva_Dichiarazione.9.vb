Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_011DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " InitClass "
        ''' <summary>
        ''' Builds the section's schema in a fixed order. The order of the Columns.Add calls
        ''' sets each column's ordinal and the element order when the table is written as XML.
        ''' Until this runs, every dc field is Nothing, and so every Column property below
        ''' returns Nothing.
        ''' </summary>
        Private Sub InitClass()
            ' The third constructor argument is the column's expression. Passing Nothing makes
            ' FLAG an ordinary stored column rather than one computed from other columns, and
            ' every column in this method is built the same way. Each new instance goes into its
            ' field before Columns.Add, so the field and the Columns entry are one and the same
            ' object. This method adds 121 columns in total.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits only string columns. Assigning a longer string raises an
            ' ArgumentException instead of truncating it. Element mapping writes the column as
            ' its own child element of the row in XML.
            dcFLAG.MaxLength = 1
            ' Columns.Add rejects a second column with a name that is already present and raises
            ' DuplicateNameException. InitClass can therefore build the schema only once per table
            ' instance, and a second call would already fail at this first Add.
            MyBase.Columns.Add(dcFLAG)
            ' DatVar is text limited to six characters. The column does no date parsing or
            ' checking, so any six characters are accepted, and a seventh makes the assignment
            ' fail.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            ' OraVar follows the same pattern with four characters. It is stored as a string, not
            ' a time value, so comparisons and sorting on it are text comparisons.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre allows four characters. With the default CaseSensitive setting of False,
            ' the unique key compares strings without regard to case. Two rows whose other key
            ' parts match and whose ChiavePadre values are 'ab01' and 'AB01' therefore count as
            ' the same key.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is metadata only. It neither creates a key nor blocks
            ' duplicates; uniqueness comes from the constraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            ' ChiaveCustom takes up to seven characters. Like ChiavePadre it carries the PK
            ' extended property, and it becomes the second column of the unique key built at the
            ' end of this method.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' ForzaDati is another one-character text flag. Nothing in this method restricts which
            ' character it holds, only how many.
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            ' Short columns hold -32768 to 32767. Assigning a value outside that range raises
            ' an exception instead of storing it.
            dcCalcA = New System.Data.DataColumn("CalcA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcA)
            ' A1ParIva is kept as an 11-character string, not a number, so leading zeros survive.
            ' '01234567890' is stored as written, while a Long column would hold it as 1234567890.
            dcA1ParIva = New System.Data.DataColumn("A1ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA1ParIva.MaxLength = 11
            MyBase.Columns.Add(dcA1ParIva)
            ' DataFus allows eight characters of text. No date conversion happens, so any
            ' eight-character string is stored unchanged.
            dcDataFus = New System.Data.DataColumn("DataFus", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataFus.MaxLength = 8
            MyBase.Columns.Add(dcDataFus)
            ' A1Bar and A1Bar2 are two separate one-character text columns. Setting one leaves the
            ' other as it was.
            dcA1Bar = New System.Data.DataColumn("A1Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA1Bar.MaxLength = 1
            MyBase.Columns.Add(dcA1Bar)
            dcA1Bar2 = New System.Data.DataColumn("A1Bar2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA1Bar2.MaxLength = 1
            MyBase.Columns.Add(dcA1Bar2)
            ' A1ParIva2 repeats the 11-character text layout of A1ParIva in a column of its own.
            ' Nothing in the table copies or compares the two values.
            dcA1ParIva2 = New System.Data.DataColumn("A1ParIva2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA1ParIva2.MaxLength = 11
            MyBase.Columns.Add(dcA1ParIva2)
            ' Long columns store whole numbers only; there is no decimal part to carry.
            dcA1Cred = New System.Data.DataColumn("A1Cred", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA1Cred)
            ' A2Codifica is six characters of text. Its values are not checked against any list
            ' here, only against the length.
            dcA2Codifica = New System.Data.DataColumn("A2Codifica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA2Codifica.MaxLength = 6
            MyBase.Columns.Add(dcA2Codifica)
            ' A2DesAtt allows 50 characters, the widest string column in this table. Code that
            ' pads or trims text to a fixed width has to use this limit for it.
            dcA2DesAtt = New System.Data.DataColumn("A2DesAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA2DesAtt.MaxLength = 50
            MyBase.Columns.Add(dcA2DesAtt)
            dcA3 = New System.Data.DataColumn("A3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA3.MaxLength = 1
            MyBase.Columns.Add(dcA3)
            ' A4c1 and A4c2 share a prefix but have different limits, 24 and 7 characters. Each
            ' value must be checked against its own MaxLength.
            dcA4c1 = New System.Data.DataColumn("A4c1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA4c1.MaxLength = 24
            MyBase.Columns.Add(dcA4c1)
            dcA4c2 = New System.Data.DataColumn("A4c2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA4c2.MaxLength = 7
            MyBase.Columns.Add(dcA4c2)
            ' A4ParIva has the same 11-character text limit as A1ParIva and A1ParIva2, but it is
            ' an independent column.
            dcA4ParIva = New System.Data.DataColumn("A4ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA4ParIva.MaxLength = 11
            MyBase.Columns.Add(dcA4ParIva)
            ' The four A5 columns are Long and have no MaxLength set. MaxLength stays at its
            ' default of -1, because it applies only to string columns.
            dcA5Acqc1 = New System.Data.DataColumn("A5Acqc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA5Acqc1)
            dcA5Acqc2 = New System.Data.DataColumn("A5Acqc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA5Acqc2)
            dcA5Serc1 = New System.Data.DataColumn("A5Serc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA5Serc1)
            dcA5Serc2 = New System.Data.DataColumn("A5Serc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA5Serc2)
            ' A10 is a Short. A value such as 40000 cannot be stored here, even though the
            ' neighbouring Long amount columns accept it.
            dcA10 = New System.Data.DataColumn("A10", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA10)
            dcA11 = New System.Data.DataColumn("A11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA11.MaxLength = 1
            MyBase.Columns.Add(dcA11)
            ' A12Anno is four characters of text, while A12Imp next to it is a Long. The table
            ' enforces no link between the two.
            dcA12Anno = New System.Data.DataColumn("A12Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA12Anno.MaxLength = 4
            MyBase.Columns.Add(dcA12Anno)
            dcA12Imp = New System.Data.DataColumn("A12Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA12Imp)
            ' A13 is a Long amount, separate from A12Imp before it.
            dcA13 = New System.Data.DataColumn("A13", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA13)
            ' A14Bar is a one-character text flag, the same shape as A1Bar and A1Bar2.
            dcA14Bar = New System.Data.DataColumn("A14Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcA14Bar.MaxLength = 1
            MyBase.Columns.Add(dcA14Bar)
            ' CalcA15 and A15 are separate Short columns. Setting one leaves the other
            ' unchanged within this table.
            dcCalcA15 = New System.Data.DataColumn("CalcA15", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcA15)
            dcA15 = New System.Data.DataColumn("A15", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA15)
            ' F31_Studi to F35_StudiB are Long columns. There is no F34 column, and F35 is split
            ' into StudiA and StudiB. Code that builds these names from a number cannot run
            ' straight from 31 to 35.
            dcF31_Studi = New System.Data.DataColumn("F31_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF31_Studi)
            dcF32_Studi = New System.Data.DataColumn("F32_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF32_Studi)
            dcF33_Studi = New System.Data.DataColumn("F33_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF33_Studi)
            dcF35_StudiA = New System.Data.DataColumn("F35_StudiA", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF35_StudiA)
            dcF35_StudiB = New System.Data.DataColumn("F35_StudiB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF35_StudiB)
            dcBarNoVG = New System.Data.DataColumn("BarNoVG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A one-character flag accepts an empty string, which is a different value from
            ' DBNull. Code that tests these flags has to handle both.
            dcBarNoVG.MaxLength = 1
            MyBase.Columns.Add(dcBarNoVG)
            ' AttPrev, ImpresaSociale, Startup, Scioglimento, SoggNoObb and Situaz follow as
            ' one-character text flags with identical settings. Each accepts any single character
            ' or an empty string.
            dcAttPrev = New System.Data.DataColumn("AttPrev", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAttPrev.MaxLength = 1
            MyBase.Columns.Add(dcAttPrev)
            dcImpresaSociale = New System.Data.DataColumn("ImpresaSociale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpresaSociale.MaxLength = 1
            MyBase.Columns.Add(dcImpresaSociale)
            dcStartup = New System.Data.DataColumn("Startup", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStartup.MaxLength = 1
            MyBase.Columns.Add(dcStartup)
            dcScioglimento = New System.Data.DataColumn("Scioglimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScioglimento.MaxLength = 1
            MyBase.Columns.Add(dcScioglimento)
            dcSoggNoObb = New System.Data.DataColumn("SoggNoObb", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSoggNoObb.MaxLength = 1
            MyBase.Columns.Add(dcSoggNoObb)
            dcSituaz = New System.Data.DataColumn("Situaz", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSituaz.MaxLength = 1
            MyBase.Columns.Add(dcSituaz)
            ' CausaEscl through CasiPart are six Short columns. Unlike the text flags they store
            ' numbers, so assigning a non-numeric string such as 'X' to one of them fails
            ' conversion and raises an error instead of storing the string.
            dcCausaEscl = New System.Data.DataColumn("CausaEscl", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCausaEscl)
            dcDisSocComodo = New System.Data.DataColumn("DisSocComodo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDisSocComodo)
            dcSocNonOp = New System.Data.DataColumn("SocNonOp", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSocNonOp)
            dcIrap = New System.Data.DataColumn("Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIrap)
            dcIVA = New System.Data.DataColumn("IVA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIVA)
            dcCasiPart = New System.Data.DataColumn("CasiPart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCasiPart)
            ' Ac1, Ac2 and Ac3 each carry the same set of columns: a Short _GG followed by
            ' Long amounts, with Art8bis appended near the end of the method. The columns of
            ' each group are separate; nothing links a value in one group to the matching
            ' value in another.
            dcAc1_GG = New System.Data.DataColumn("Ac1_GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_GG)
            ' Ac1_Beni opens the Long amounts of the first group, in the order Beni, ImmA10,
            ' ImmAb, Imm, Altre, Ricavi, IncRim, Prov, Comuni. Ac2 and Ac3 repeat that order, so a
            ' given suffix sits at the same offset from its group's _GG column in all three
            ' groups.
            dcAc1_Beni = New System.Data.DataColumn("Ac1_Beni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Beni)
            dcAc1_ImmA10 = New System.Data.DataColumn("Ac1_ImmA10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_ImmA10)
            dcAc1_ImmAb = New System.Data.DataColumn("Ac1_ImmAb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_ImmAb)
            dcAc1_Imm = New System.Data.DataColumn("Ac1_Imm", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Imm)
            dcAc1_Altre = New System.Data.DataColumn("Ac1_Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Altre)
            dcAc1_Ricavi = New System.Data.DataColumn("Ac1_Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Ricavi)
            dcAc1_IncRim = New System.Data.DataColumn("Ac1_IncRim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_IncRim)
            dcAc1_Prov = New System.Data.DataColumn("Ac1_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Prov)
            dcAc1_Comuni = New System.Data.DataColumn("Ac1_Comuni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Comuni)
            ' Each Ac group adds exactly ten columns here, so Ac2_GG's ordinal is ten above
            ' Ac1_GG's. For the same reason, Ac3_GG is ten above Ac2_GG.
            dcAc2_GG = New System.Data.DataColumn("Ac2_GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_GG)
            dcAc2_Beni = New System.Data.DataColumn("Ac2_Beni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Beni)
            dcAc2_ImmA10 = New System.Data.DataColumn("Ac2_ImmA10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_ImmA10)
            dcAc2_ImmAb = New System.Data.DataColumn("Ac2_ImmAb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_ImmAb)
            dcAc2_Imm = New System.Data.DataColumn("Ac2_Imm", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Imm)
            dcAc2_Altre = New System.Data.DataColumn("Ac2_Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Altre)
            dcAc2_Ricavi = New System.Data.DataColumn("Ac2_Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Ricavi)
            dcAc2_IncRim = New System.Data.DataColumn("Ac2_IncRim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_IncRim)
            dcAc2_Prov = New System.Data.DataColumn("Ac2_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Prov)
            dcAc2_Comuni = New System.Data.DataColumn("Ac2_Comuni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Comuni)
            dcAc3_GG = New System.Data.DataColumn("Ac3_GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_GG)
            dcAc3_Beni = New System.Data.DataColumn("Ac3_Beni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Beni)
            dcAc3_ImmA10 = New System.Data.DataColumn("Ac3_ImmA10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_ImmA10)
            dcAc3_ImmAb = New System.Data.DataColumn("Ac3_ImmAb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_ImmAb)
            dcAc3_Imm = New System.Data.DataColumn("Ac3_Imm", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Imm)
            dcAc3_Altre = New System.Data.DataColumn("Ac3_Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Altre)
            dcAc3_Ricavi = New System.Data.DataColumn("Ac3_Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Ricavi)
            dcAc3_IncRim = New System.Data.DataColumn("Ac3_IncRim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_IncRim)
            dcAc3_Prov = New System.Data.DataColumn("Ac3_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Prov)
            dcAc3_Comuni = New System.Data.DataColumn("Ac3_Comuni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Comuni)
            ' The Med group repeats the amount columns of Ac1 to Ac3 but has no _GG column.
            dcMed_Beni = New System.Data.DataColumn("Med_Beni", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Med adds nine columns, one fewer than each Ac group. Offsets measured from an Ac
            ' group's _GG column do not carry over to Med.
            MyBase.Columns.Add(dcMed_Beni)
            dcMed_ImmA10 = New System.Data.DataColumn("Med_ImmA10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_ImmA10)
            dcMed_ImmAb = New System.Data.DataColumn("Med_ImmAb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_ImmAb)
            dcMed_Imm = New System.Data.DataColumn("Med_Imm", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Imm)
            dcMed_Altre = New System.Data.DataColumn("Med_Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Altre)
            dcMed_Ricavi = New System.Data.DataColumn("Med_Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Ricavi)
            dcMed_IncRim = New System.Data.DataColumn("Med_IncRim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_IncRim)
            dcMed_Prov = New System.Data.DataColumn("Med_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Prov)
            dcMed_Comuni = New System.Data.DataColumn("Med_Comuni", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Comuni)
            ' S1_c1 to S6_c1 have a single column each, while S7 has c2 and c3 but no c1.
            ' S2A_c1 sits further down with the appended columns.
            dcS1_c1 = New System.Data.DataColumn("S1_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS1_c1)
            dcS2_c1 = New System.Data.DataColumn("S2_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS2_c1)
            dcS3_c1 = New System.Data.DataColumn("S3_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS3_c1)
            dcS4_c1 = New System.Data.DataColumn("S4_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS4_c1)
            dcS5_c1 = New System.Data.DataColumn("S5_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS5_c1)
            dcS6_c1 = New System.Data.DataColumn("S6_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS6_c1)
            ' S7 numbering starts at c2. A lookup for 'S7_c1' by name finds no column in this
            ' table.
            dcS7_c2 = New System.Data.DataColumn("S7_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS7_c2)
            dcS7_c3 = New System.Data.DataColumn("S7_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS7_c3)
            ' VolAff has PerCorr, IPerPrec and IIPerPrec variants, RicPres has only the last
            ' two, and NoAdeg has a bare column plus those two. Code that loops over these
            ' sets cannot assume they are the same size.
            dcRicPresIPerPrec = New System.Data.DataColumn("RicPresIPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRicPresIPerPrec)
            dcRicPresIIPerPrec = New System.Data.DataColumn("RicPresIIPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRicPresIIPerPrec)
            ' NoAdeg and its two period variants are one-character text, while the VolAff and
            ' RicPres variants are Long amounts. The three sets cannot be read with one type.
            dcNoAdeg = New System.Data.DataColumn("NoAdeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoAdeg.MaxLength = 1
            MyBase.Columns.Add(dcNoAdeg)
            dcNoAdegIPerPrec = New System.Data.DataColumn("NoAdegIPerPrec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoAdegIPerPrec.MaxLength = 1
            MyBase.Columns.Add(dcNoAdegIPerPrec)
            dcNoAdegIIPerPrec = New System.Data.DataColumn("NoAdegIIPerPrec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoAdegIIPerPrec.MaxLength = 1
            MyBase.Columns.Add(dcNoAdegIIPerPrec)
            ' VolAffPerCorr is the only current-period amount in this block. The table holds no
            ' formula tying it to VolAffIPerPrec or VolAffIIPerPrec.
            dcVolAffPerCorr = New System.Data.DataColumn("VolAffPerCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVolAffPerCorr)
            dcVolAffIPerPrec = New System.Data.DataColumn("VolAffIPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVolAffIPerPrec)
            dcVolAffIIPerPrec = New System.Data.DataColumn("VolAffIIPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVolAffIIPerPrec)
            ' RipSezVer is numeric (Short), placed between the VolAff amounts and
            ' Flag_VolAffPerCorr.
            dcRipSezVer = New System.Data.DataColumn("RipSezVer", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRipSezVer)
            ' Unlike the one-character flag columns above, Flag_VolAffPerCorr is a Short, so
            ' it takes numbers, not text.
            dcFlag_VolAffPerCorr = New System.Data.DataColumn("Flag_VolAffPerCorr", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFlag_VolAffPerCorr)
            dcF24_Studi = New System.Data.DataColumn("F24_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The F24 to F27 _Studi columns are Long, like the F31 to F35 group above. F25
            ' alone is split into c1, c2 and c3 columns.
            MyBase.Columns.Add(dcF24_Studi)
            ' The three F25 columns are independent Long amounts. The table computes no total of
            ' them.
            dcF25_Studi_c1 = New System.Data.DataColumn("F25_Studi_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF25_Studi_c1)
            dcF25_Studi_c2 = New System.Data.DataColumn("F25_Studi_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF25_Studi_c2)
            dcF25_Studi_c3 = New System.Data.DataColumn("F25_Studi_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF25_Studi_c3)
            ' F26_Studi and F27_Studi close the second F group, which therefore runs F24, F25
            ' (three parts), F26, F27.
            dcF26_Studi = New System.Data.DataColumn("F26_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF26_Studi)
            dcF27_Studi = New System.Data.DataColumn("F27_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF27_Studi)
            ' Sys_NumArc is the third column of the unique key. Unlike ChiavePadre and
            ' ChiaveCustom, it carries no PK extended property, so code that reads that
            ' property finds only two key columns.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Three characters is the tightest limit among the key columns. The last key part
            ' accepts a value such as '001' but rejects '0001'.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The table fills Sys_Identity itself: on an empty table, three new rows get 1, 2
            ' and 3. The numbers exist only in this in-memory table. They are not part of the
            ' unique key, so two rows with the same key and different Sys_Identity values
            ' still collide.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AutoIncrement fills Sys_Identity when a row is created, which satisfies AllowDBNull
            ' False without any caller action. An explicit Integer value may still be assigned
            ' over the generated one.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull. The caller must set it before
            ' Rows.Add, or ADO.NET throws NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Counting the three key columns, a new row needs four caller-supplied values before
            ' Rows.Add: ChiavePadre, ChiaveCustom, Sys_NumArc and Sys_NumDic. Sys_Identity is
            ' generated, and every other column added here may stay DBNull.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' These columns are appended after the Sys_ columns, not placed beside their
            ' groups. Appending keeps the ordinal of every earlier column, while inserting a
            ' column higher up shifts every later ordinal.
            dcS2A_c1 = New System.Data.DataColumn("S2A_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS2A_c1)
            ' Because the Art8bis columns come last, no group's columns are contiguous. Walking a
            ' group by ordinal range from its first column to its Comuni column misses its Art8bis
            ' column.
            dcAc1_Art8bis = New System.Data.DataColumn("Ac1_Art8bis", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc1_Art8bis)
            dcAc2_Art8bis = New System.Data.DataColumn("Ac2_Art8bis", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc2_Art8bis)
            dcAc3_Art8bis = New System.Data.DataColumn("Ac3_Art8bis", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAc3_Art8bis)
            dcMed_Art8bis = New System.Data.DataColumn("Med_Art8bis", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMed_Art8bis)
            ' Passing True makes these three columns the table's primary key, so Rows.Find
            ' takes its values in this order: ChiavePadre, ChiaveCustom, Sys_NumArc. A primary
            ' key also sets AllowDBNull to False on all three columns, so every part must be
            ' filled before a row is added. While constraints are enforced, adding a row or
            ' editing a row into a combination that already exists raises ConstraintException.
            ' The combined key text is at most 4 + 7 + 3 = 14 characters. This line has to
            ' come after the three Columns.Add calls, because the constraint's columns must
            ' already belong to this table when it is added.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_011", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

#End Region

        ''' <summary>
        ''' Each Column property returns the same DataColumn instance that sits in Columns.
        ''' Changing its MaxLength, AllowDBNull or other settings therefore changes the table's
        ''' schema, not a copy.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Returns whatever dcFLAG holds at the moment, either the column built by
                ' InitClass or the one found by name in InitVars. If the InitVars lookup finds no
                ' FLAG column, this property returns Nothing.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' These Column properties have no setter, so callers cannot replace the field. Only
        ''' InitClass and InitVars change what each property returns.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn returns a one-character text column. Row values read through it come back
        ''' as String or DBNull.Value.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first part of the primary key. Changing it on a row already in
        ''' the table is checked against the unique constraint immediately.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second part of the primary key and holds at most 7 characters.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' ForzaDatiColumn exposes the same one-character text shape as FlagEditColumn, with its
        ''' own separate value per row.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        ''' <summary>
        ''' CalcAColumn exposes a Short column. Reading a row through it yields a boxed Short or
        ''' DBNull.Value, so callers must test for DBNull before converting.
        ''' </summary>
        Public ReadOnly Property CalcAColumn() As System.Data.DataColumn
            Get
                Return dcCalcA
            End Get
        End Property

        Public ReadOnly Property A1ParIvaColumn() As System.Data.DataColumn
            Get
                ' A1ParIvaColumn returns a text column, so row values come back as String even
                ' when they hold only digits.
                Return dcA1ParIva
            End Get
        End Property

        Public ReadOnly Property DataFusColumn() As System.Data.DataColumn
            Get
                Return dcDataFus
            End Get
        End Property

        Public ReadOnly Property A1BarColumn() As System.Data.DataColumn
            Get
                Return dcA1Bar
            End Get
        End Property

        Public ReadOnly Property A1Bar2Column() As System.Data.DataColumn
            Get
                Return dcA1Bar2
            End Get
        End Property

        Public ReadOnly Property A1ParIva2Column() As System.Data.DataColumn
            Get
                Return dcA1ParIva2
            End Get
        End Property

        ''' <summary>
        ''' A1CredColumn returns a Long column. Its DataType is Int64, which callers can read from
        ''' the column itself before choosing how to format a value.
        ''' </summary>
        Public ReadOnly Property A1CredColumn() As System.Data.DataColumn
            Get
                Return dcA1Cred
            End Get
        End Property

        Public ReadOnly Property A2CodificaColumn() As System.Data.DataColumn
            Get
                Return dcA2Codifica
            End Get
        End Property

        Public ReadOnly Property A2DesAttColumn() As System.Data.DataColumn
            Get
                ' A2DesAttColumn.MaxLength reports 50. UI or export code can read the limit from
                ' the column instead of repeating the number.
                Return dcA2DesAtt
            End Get
        End Property

        Public ReadOnly Property A3Column() As System.Data.DataColumn
            Get
                Return dcA3
            End Get
        End Property

        Public ReadOnly Property A4c1Column() As System.Data.DataColumn
            Get
                Return dcA4c1
            End Get
        End Property

        Public ReadOnly Property A4c2Column() As System.Data.DataColumn
            Get
                Return dcA4c2
            End Get
        End Property

        Public ReadOnly Property A4ParIvaColumn() As System.Data.DataColumn
            Get
                ' A4ParIvaColumn.MaxLength reports 11, the same limit as the two A1 ParIva
                ' columns.
                Return dcA4ParIva
            End Get
        End Property

        Public ReadOnly Property A5Acqc1Column() As System.Data.DataColumn
            Get
                Return dcA5Acqc1
            End Get
        End Property

        Public ReadOnly Property A5Acqc2Column() As System.Data.DataColumn
            Get
                Return dcA5Acqc2
            End Get
        End Property

        Public ReadOnly Property A5Serc1Column() As System.Data.DataColumn
            Get
                Return dcA5Serc1
            End Get
        End Property

        Public ReadOnly Property A5Serc2Column() As System.Data.DataColumn
            Get
                Return dcA5Serc2
            End Get
        End Property

        ''' <summary>
        ''' A10Column is a Short column. Values outside -32768 to 32767 are refused when assigned
        ''' through it.
        ''' </summary>
        Public ReadOnly Property A10Column() As System.Data.DataColumn
            Get
                Return dcA10
            End Get
        End Property

        Public ReadOnly Property A11Column() As System.Data.DataColumn
            Get
                Return dcA11
            End Get
        End Property

        Public ReadOnly Property A12AnnoColumn() As System.Data.DataColumn
            Get
                Return dcA12Anno
            End Get
        End Property

        Public ReadOnly Property A12ImpColumn() As System.Data.DataColumn
            Get
                Return dcA12Imp
            End Get
        End Property

        Public ReadOnly Property A13Column() As System.Data.DataColumn
            Get
                Return dcA13
            End Get
        End Property

        Public ReadOnly Property A14BarColumn() As System.Data.DataColumn
            Get
                Return dcA14Bar
            End Get
        End Property

        Public ReadOnly Property CalcA15Column() As System.Data.DataColumn
            Get
                Return dcCalcA15
            End Get
        End Property

        Public ReadOnly Property A15Column() As System.Data.DataColumn
            Get
                Return dcA15
            End Get
        End Property

        Public ReadOnly Property F31_StudiColumn() As System.Data.DataColumn
            Get
                ' F31_StudiColumn returns the first column of the F31 to F35 Long group.
                Return dcF31_Studi
            End Get
        End Property

        Public ReadOnly Property F32_StudiColumn() As System.Data.DataColumn
            Get
                Return dcF32_Studi
            End Get
        End Property

        Public ReadOnly Property F33_StudiColumn() As System.Data.DataColumn
            Get
                Return dcF33_Studi
            End Get
        End Property

        Public ReadOnly Property F35_StudiAColumn() As System.Data.DataColumn
            Get
                Return dcF35_StudiA
            End Get
        End Property

        Public ReadOnly Property F35_StudiBColumn() As System.Data.DataColumn
            Get
                Return dcF35_StudiB
            End Get
        End Property

        Public ReadOnly Property BarNoVGColumn() As System.Data.DataColumn
            Get
                ' BarNoVGColumn returns a one-character flag column. A row value may be DBNull, an
                ' empty string or a single character, and these are three distinct cases.
                Return dcBarNoVG
            End Get
        End Property

        Public ReadOnly Property AttPrevColumn() As System.Data.DataColumn
            Get
                Return dcAttPrev
            End Get
        End Property

        Public ReadOnly Property ImpresaSocialeColumn() As System.Data.DataColumn
            Get
                Return dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property StartupColumn() As System.Data.DataColumn
            Get
                Return dcStartup
            End Get
        End Property

        Public ReadOnly Property ScioglimentoColumn() As System.Data.DataColumn
            Get
                Return dcScioglimento
            End Get
        End Property

        Public ReadOnly Property SoggNoObbColumn() As System.Data.DataColumn
            Get
                Return dcSoggNoObb
            End Get
        End Property

        Public ReadOnly Property SituazColumn() As System.Data.DataColumn
            Get
                Return dcSituaz
            End Get
        End Property

        Public ReadOnly Property CausaEsclColumn() As System.Data.DataColumn
            Get
                ' CausaEsclColumn returns the first of the six Short columns that run from
                ' CausaEscl to CasiPart.
                Return dcCausaEscl
            End Get
        End Property

        Public ReadOnly Property DisSocComodoColumn() As System.Data.DataColumn
            Get
                Return dcDisSocComodo
            End Get
        End Property

        Public ReadOnly Property SocNonOpColumn() As System.Data.DataColumn
            Get
                Return dcSocNonOp
            End Get
        End Property

        Public ReadOnly Property IrapColumn() As System.Data.DataColumn
            Get
                Return dcIrap
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As System.Data.DataColumn
            Get
                ' IVAColumn returns the single Short column named IVA. It is one of the six
                ' numeric columns from CausaEscl to CasiPart.
                Return dcIVA
            End Get
        End Property

        Public ReadOnly Property CasiPartColumn() As System.Data.DataColumn
            Get
                Return dcCasiPart
            End Get
        End Property

        Public ReadOnly Property Ac1_GGColumn() As System.Data.DataColumn
            Get
                ' Ac1_GGColumn returns the only Short in the Ac1 group. Its sibling amount
                ' columns, returned by the properties below, are Long.
                Return dcAc1_GG
            End Get
        End Property

        Public ReadOnly Property Ac1_BeniColumn() As System.Data.DataColumn
            Get
                ' Ac1_BeniColumn returns the first Long amount of the Ac1 group, one ordinal after
                ' Ac1_GG.
                Return dcAc1_Beni
            End Get
        End Property

        Public ReadOnly Property Ac1_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcAc1_ImmA10
            End Get
        End Property

        Public ReadOnly Property Ac1_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcAc1_ImmAb
            End Get
        End Property

        Public ReadOnly Property Ac1_ImmColumn() As System.Data.DataColumn
            Get
                Return dcAc1_Imm
            End Get
        End Property

        Public ReadOnly Property Ac1_AltreColumn() As System.Data.DataColumn
            Get
                Return dcAc1_Altre
            End Get
        End Property

        Public ReadOnly Property Ac1_RicaviColumn() As System.Data.DataColumn
            Get
                Return dcAc1_Ricavi
            End Get
        End Property

        Public ReadOnly Property Ac1_IncRimColumn() As System.Data.DataColumn
            Get
                Return dcAc1_IncRim
            End Get
        End Property

        Public ReadOnly Property Ac1_ProvColumn() As System.Data.DataColumn
            Get
                Return dcAc1_Prov
            End Get
        End Property

        Public ReadOnly Property Ac1_ComuniColumn() As System.Data.DataColumn
            Get
                ' Ac1_ComuniColumn returns the last of Ac1's contiguous columns. Ac1_Art8bis
                ' belongs to the same group but sits at the end of the schema.
                Return dcAc1_Comuni
            End Get
        End Property

        Public ReadOnly Property Ac2_GGColumn() As System.Data.DataColumn
            Get
                ' Ac2_GGColumn returns the Ac2 counterpart of Ac1_GGColumn. It is also a Short,
                ' ten ordinals further along.
                Return dcAc2_GG
            End Get
        End Property

        Public ReadOnly Property Ac2_BeniColumn() As System.Data.DataColumn
            Get
                Return dcAc2_Beni
            End Get
        End Property

        Public ReadOnly Property Ac2_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcAc2_ImmA10
            End Get
        End Property

        Public ReadOnly Property Ac2_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcAc2_ImmAb
            End Get
        End Property

        Public ReadOnly Property Ac2_ImmColumn() As System.Data.DataColumn
            Get
                ' Ac2_ImmColumn returns a column distinct from Ac2_ImmA10Column and
                ' Ac2_ImmAbColumn. The three share a prefix, but the table links no values or
                ' totals between them.
                Return dcAc2_Imm
            End Get
        End Property

    End Class

End Class

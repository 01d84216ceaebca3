' Builds the column schema and key of the _740_019DataTable nested in ds740_019 by creating each
' DataColumn, assigning it to its dc field and appending it to Columns in a fixed order. The
' layout has twelve leading text and numeric columns, then blocks of Decimal amount columns, each
' followed by a mirror block of the same names prefixed with I_. It closes with three Sys_ columns
' and one composite UniqueConstraint flagged as the primary key. InitClass is the only method. It
' must run once per table instance, because every column name it adds would collide on a second
' pass.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_019
    Inherits DataSetBase


#Region " DataTable "

    Partial Public Class _740_019DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable



#Region " Init Class "

        ''' <summary>
        ''' Creates all 247 columns, ordinals 0 to 246, then the key constraint. Ordinals follow Add
        ''' order, so inserting a column anywhere shifts every later ordinal; any code that reads
        ''' fields by index instead of by name would then read the wrong column. Calling this twice
        ''' on the same table throws DuplicateNameException at the first repeated name, here FLAG.
        ''' Each DataColumn is created fresh, so none already belongs to another table, which
        ''' Columns.Add would reject with ArgumentException.
        ''' </summary>
        Private Sub InitClass()

            ' Every column in this method is built the same way: a Nothing expression makes it a
            ' stored, not computed, column, and MappingType.Element makes WriteXml/ReadXml carry
            ' it as a child element rather than an attribute. FLAG takes ordinal 0.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to String columns: assigning a value longer than this to the row
            ' field throws ArgumentException at set time rather than at save time. With a limit of
            ' 1, a two-character value is refused.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            ' DatVar is stored as plain text capped at 6 characters, so no date parsing or
            ' validation happens here. Any text up to that length is accepted as is.
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            ' OraVar is capped at 4 characters. Like the other text columns it allows DBNull and
            ' has no default, so a new row leaves it DBNull until set.
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            ' FlagEdit, ordinal 3, is a one-character text column, with the same single-character
            ' limit as FLAG.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            ' ChiavePadre, ordinal 4, is one of the three columns of the Uqc740_019 key built at
            ' the end of the method. Its 4-character cap bounds every key value stored in it.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is a custom ExtendedProperties marker with no built-in ADO.NET
            ' effect. Only code that reads ExtendedProperties by this key sees it. It is set on
            ' ChiavePadre and ChiaveCustom only, while the constraint below also includes
            ' Sys_NumArc.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)

            ' ChiaveCustom, ordinal 5, is the second key column, capped at 3 characters. Together
            ' with ChiavePadre and Sys_NumArc it must form a combination that no other row in the
            ' table repeats.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            ' DicOrig, ordinal 6, is a one-character text column. It is outside the key and
            ' accepts DBNull.
            Me.dcDicOrig = New DataColumn("DicOrig", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDicOrig.MaxLength = 1
            Me.Columns.Add(Me.dcDicOrig)

            ' Calc_X, ordinal 7, is the only Short column, so it holds whole numbers from -32768
            ' to 32767. As a numeric column it takes no MaxLength.
            Me.dcCalc_X = New DataColumn("Calc_X", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_X)

            ' DatPre has a longer cap (8) than DatVar and DataVer (6). A 9-character value is
            ' refused on assignment, while one of up to 8 characters passes unchanged.
            Me.dcDatPre = New DataColumn("DatPre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPre.MaxLength = 8
            Me.Columns.Add(Me.dcDatPre)

            Me.dcDataVer = New DataColumn("DataVer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVer.MaxLength = 6
            Me.Columns.Add(Me.dcDataVer)

            ' NumVer is kept as 2-character text, not as a number, so its values compare as
            ' strings. For example, "10" sorts before "9".
            Me.dcNumVer = New DataColumn("NumVer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVer.MaxLength = 2
            Me.Columns.Add(Me.dcNumVer)

            ' ContrPrevRavv, ordinal 11, closes the leading group of twelve columns. Every column
            ' added from here until Sys_NumArc is Decimal, except the two EccCotrPre_Trib text
            ' columns.
            Me.dcContrPrevRavv = New DataColumn("ContrPrevRavv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcContrPrevRavv.MaxLength = 1
            Me.Columns.Add(Me.dcContrPrevRavv)

            ' Irpef opens the first amount block at ordinal 12. The block runs for 63 Decimal
            ' columns, through DirCamVersSede at ordinal 74. Decimal columns take no MaxLength and
            ' default to DBNull, so a direct CDec on an unset field throws InvalidCastException.
            ' Readers must test for DBNull first.
            Me.dcIrpef = New DataColumn("Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIrpef)

            ' AddReg and AddCom keep the one-column-per-amount pattern of this block. Each amount
            ' has its own field, and none is derived from the others by an expression.
            Me.dcAddReg = New DataColumn("AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddReg)

            Me.dcAddCom = New DataColumn("AddCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddCom)

            Me.dcAddComRV17 = New DataColumn("AddComRV17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddComRV17)

            ' Acc1Irpef is a plain stored value like its neighbours. Nothing in this table sums or
            ' checks amounts against each other, so any total columns added below hold only what
            ' is written to them.
            Me.dcAcc1Irpef = New DataColumn("Acc1Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc1Irpef)

            Me.dcSostB11 = New DataColumn("SostB11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostB11)

            Me.dcSostRC = New DataColumn("SostRC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostRC)

            Me.dcIAccDaVers = New DataColumn("IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIAccDaVers)

            Me.dcIvsReddMin = New DataColumn("IvsReddMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvsReddMin)

            Me.dcIvsReddMinCol = New DataColumn("IvsReddMinCol", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvsReddMinCol)

            Me.dcSaldIvs = New DataColumn("SaldIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSaldIvs)

            Me.dcIRatIvs = New DataColumn("IRatIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIRatIvs)

            Me.dcSaldIvsC = New DataColumn("SaldIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSaldIvsC)

            Me.dcIRatIvsC = New DataColumn("IRatIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIRatIvsC)

            Me.dcSaldCon = New DataColumn("SaldCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSaldCon)

            Me.dcIRatCon = New DataColumn("IRatCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIRatCon)

            ' SostLM46 starts a run of Sost columns added in a fixed sequence. Each one has an I_
            ' counterpart at the same relative position, 63 ordinals later, in the mirror block.
            Me.dcSostLM46 = New DataColumn("SostLM46", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostLM46)

            Me.dcSostM12 = New DataColumn("SostM12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM12)

            Me.dcSostM13 = New DataColumn("SostM13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM13)

            Me.dcSostM16 = New DataColumn("SostM16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM16)

            Me.dcSostM18 = New DataColumn("SostM18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM18)

            Me.dcSostM24 = New DataColumn("SostM24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM24)

            Me.dcSostM25 = New DataColumn("SostM25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM25)

            Me.dcSostT10 = New DataColumn("SostT10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostT10)

            Me.dcSostT29 = New DataColumn("SostT29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostT29)

            Me.dcSostQ5 = New DataColumn("SostQ5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ5)

            Me.dcSostQ14 = New DataColumn("SostQ14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ14)

            Me.dcSostQ19 = New DataColumn("SostQ19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ19)

            Me.dcPlusvTR5 = New DataColumn("PlusvTR5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusvTR5)

            ' IAccRM_VIII and the Acc20 columns that follow are separate stored Decimals. Acc20 is
            ' not computed from Acc20_RM and Acc20_TR, because every expression argument here is
            ' Nothing.
            Me.dcIAccRM_VIII = New DataColumn("IAccRM_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIAccRM_VIII)

            Me.dcAcc20_RM = New DataColumn("Acc20_RM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc20_RM)

            Me.dcAcc20_TR = New DataColumn("Acc20_TR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc20_TR)

            Me.dcAcc20 = New DataColumn("Acc20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc20)

            Me.dcImpostaM = New DataColumn("ImpostaM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpostaM)

            Me.dcImpAddM29 = New DataColumn("ImpAddM29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAddM29)

            Me.dcImpM30 = New DataColumn("ImpM30", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpM30)

            Me.dcSostW6 = New DataColumn("SostW6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW6)

            Me.dcSostW6_IAcc = New DataColumn("SostW6_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW6_IAcc)

            Me.dcSostW7 = New DataColumn("SostW7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW7)

            Me.dcSostW7_IAcc = New DataColumn("SostW7_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW7_IAcc)

            ' DirCamPrinc, DirCamUniLoc and DirCamTot are three independent fields. DirCamTot
            ' keeps whatever value is assigned to it, with no expression tying it to the other
            ' two.
            Me.dcDirCamPrinc = New DataColumn("DirCamPrinc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDirCamPrinc)

            Me.dcDirCamUniLoc = New DataColumn("DirCamUniLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDirCamUniLoc)

            Me.dcDirCamTot = New DataColumn("DirCamTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDirCamTot)

            Me.dcIvaISAE = New DataColumn("IvaISAE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaISAE)

            Me.dcIvaISAF = New DataColumn("IvaISAF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaISAF)

            Me.dcIvaISAG = New DataColumn("IvaISAG", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaISAG)

            Me.dcIvaISA = New DataColumn("IvaISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaISA)

            ' SostQ49_Sal and SostQ49_IAcc are two columns for one name root with different
            ' suffixes. Each has its own I_ mirror with the same suffix.
            Me.dcSostQ49_Sal = New DataColumn("SostQ49_Sal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ49_Sal)

            Me.dcSostQ49_IAcc = New DataColumn("SostQ49_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ49_IAcc)

            Me.dcIAccContrMin = New DataColumn("IAccContrMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIAccContrMin)

            ' TotSaldo, like TotIIAcc below, is a stored Decimal, not a computed one. It stays
            ' DBNull until code writes it, even when the other amount columns are set.
            Me.dcTotSaldo = New DataColumn("TotSaldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotSaldo)

            Me.dcAcc2Irpef = New DataColumn("Acc2Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc2Irpef)

            Me.dcAcc2RatIvs = New DataColumn("Acc2RatIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc2RatIvs)

            Me.dcAcc2RatIvsC = New DataColumn("Acc2RatIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc2RatIvsC)

            Me.dcAcc2RatCon = New DataColumn("Acc2RatCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc2RatCon)

            Me.dcIIAccRM_VIII = New DataColumn("IIAccRM_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccRM_VIII)

            Me.dcIIAccRW6 = New DataColumn("IIAccRW6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccRW6)

            Me.dcIIAccRW7 = New DataColumn("IIAccRW7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccRW7)

            Me.dcIIAccTassaEtica = New DataColumn("IIAccTassaEtica", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccTassaEtica)

            Me.dcIIAccContrMin = New DataColumn("IIAccContrMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccContrMin)

            ' IIAccDaVers and TotIIAcc sit at ordinals 72 and 73, just before DirCamVersSede
            ' closes the block at 74.
            Me.dcIIAccDaVers = New DataColumn("IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccDaVers)

            Me.dcTotIIAcc = New DataColumn("TotIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotIIAcc)

            Me.dcDirCamVersSede = New DataColumn("DirCamVersSede", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDirCamVersSede)

            ' I_Irpef at ordinal 75 opens the mirror block: 63 Decimal columns in the same order
            ' as Irpef through DirCamVersSede, each named with an I_ prefix. A column's mirror
            ' ordinal is therefore its own plus 63, for example Irpef 12 and I_Irpef 75. Adding a
            ' column to one block without the matching one in the other breaks this offset.
            Me.dcI_Irpef = New DataColumn("I_Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Irpef)

            Me.dcI_AddReg = New DataColumn("I_AddReg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddReg)

            Me.dcI_AddCom = New DataColumn("I_AddCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddCom)

            Me.dcI_AddComRV17 = New DataColumn("I_AddComRV17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddComRV17)

            Me.dcI_Acc1Irpef = New DataColumn("I_Acc1Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc1Irpef)

            Me.dcI_SostB11 = New DataColumn("I_SostB11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostB11)

            Me.dcI_SostRC = New DataColumn("I_SostRC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostRC)

            Me.dcI_IAccDaVers = New DataColumn("I_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IAccDaVers)

            Me.dcI_IvsReddMin = New DataColumn("I_IvsReddMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvsReddMin)

            Me.dcI_IvsReddMinCol = New DataColumn("I_IvsReddMinCol", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvsReddMinCol)

            Me.dcI_SaldIvs = New DataColumn("I_SaldIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SaldIvs)

            Me.dcI_IRatIvs = New DataColumn("I_IRatIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IRatIvs)

            Me.dcI_SaldIvsC = New DataColumn("I_SaldIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SaldIvsC)

            Me.dcI_IRatIvsC = New DataColumn("I_IRatIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IRatIvsC)

            Me.dcI_SaldCon = New DataColumn("I_SaldCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SaldCon)

            Me.dcI_IRatCon = New DataColumn("I_IRatCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IRatCon)

            Me.dcI_SostLM46 = New DataColumn("I_SostLM46", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostLM46)

            Me.dcI_SostM12 = New DataColumn("I_SostM12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM12)

            Me.dcI_SostM13 = New DataColumn("I_SostM13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM13)

            Me.dcI_SostM16 = New DataColumn("I_SostM16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM16)

            Me.dcI_SostM18 = New DataColumn("I_SostM18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM18)

            Me.dcI_SostM24 = New DataColumn("I_SostM24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM24)

            Me.dcI_SostM25 = New DataColumn("I_SostM25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM25)

            Me.dcI_SostT10 = New DataColumn("I_SostT10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostT10)

            Me.dcI_SostT29 = New DataColumn("I_SostT29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostT29)

            Me.dcI_SostQ5 = New DataColumn("I_SostQ5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ5)

            Me.dcI_SostQ14 = New DataColumn("I_SostQ14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ14)

            Me.dcI_SostQ19 = New DataColumn("I_SostQ19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ19)

            Me.dcI_PlusvTR5 = New DataColumn("I_PlusvTR5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_PlusvTR5)

            ' I_IAccRM_VIII mirrors IAccRM_VIII at the same relative position. The mirrors are
            ' stored, nullable Decimals with no expression linking them to the unprefixed values.
            Me.dcI_IAccRM_VIII = New DataColumn("I_IAccRM_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IAccRM_VIII)

            Me.dcI_Acc20_RM = New DataColumn("I_Acc20_RM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc20_RM)

            Me.dcI_Acc20_TR = New DataColumn("I_Acc20_TR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc20_TR)

            Me.dcI_Acc20 = New DataColumn("I_Acc20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc20)

            Me.dcI_ImpostaM = New DataColumn("I_ImpostaM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpostaM)

            Me.dcI_ImpAddM29 = New DataColumn("I_ImpAddM29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpAddM29)

            Me.dcI_ImpM30 = New DataColumn("I_ImpM30", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpM30)

            Me.dcI_SostW6 = New DataColumn("I_SostW6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW6)

            Me.dcI_SostW6_IAcc = New DataColumn("I_SostW6_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW6_IAcc)

            Me.dcI_SostW7 = New DataColumn("I_SostW7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW7)

            Me.dcI_SostW7_IAcc = New DataColumn("I_SostW7_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW7_IAcc)

            Me.dcI_DirCamPrinc = New DataColumn("I_DirCamPrinc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_DirCamPrinc)

            Me.dcI_DirCamUniLoc = New DataColumn("I_DirCamUniLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_DirCamUniLoc)

            Me.dcI_DirCamTot = New DataColumn("I_DirCamTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_DirCamTot)

            Me.dcI_IvaISAE = New DataColumn("I_IvaISAE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvaISAE)

            Me.dcI_IvaISAF = New DataColumn("I_IvaISAF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvaISAF)

            Me.dcI_IvaISAG = New DataColumn("I_IvaISAG", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvaISAG)

            Me.dcI_IvaISA = New DataColumn("I_IvaISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IvaISA)

            Me.dcI_SostQ49_Sal = New DataColumn("I_SostQ49_Sal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ49_Sal)

            Me.dcI_SostQ49_IAcc = New DataColumn("I_SostQ49_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ49_IAcc)

            Me.dcI_IAccContrMin = New DataColumn("I_IAccContrMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IAccContrMin)

            Me.dcI_TotSaldo = New DataColumn("I_TotSaldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_TotSaldo)

            Me.dcI_Acc2Irpef = New DataColumn("I_Acc2Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc2Irpef)

            Me.dcI_Acc2RatIvs = New DataColumn("I_Acc2RatIvs", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc2RatIvs)

            Me.dcI_Acc2RatIvsC = New DataColumn("I_Acc2RatIvsC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc2RatIvsC)

            Me.dcI_Acc2RatCon = New DataColumn("I_Acc2RatCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc2RatCon)

            Me.dcI_IIAccRM_VIII = New DataColumn("I_IIAccRM_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccRM_VIII)

            Me.dcI_IIAccRW6 = New DataColumn("I_IIAccRW6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccRW6)

            Me.dcI_IIAccRW7 = New DataColumn("I_IIAccRW7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccRW7)

            Me.dcI_IIAccTassaEtica = New DataColumn("I_IIAccTassaEtica", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccTassaEtica)

            Me.dcI_IIAccContrMin = New DataColumn("I_IIAccContrMin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccContrMin)

            Me.dcI_IIAccDaVers = New DataColumn("I_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccDaVers)

            Me.dcI_TotIIAcc = New DataColumn("I_TotIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_TotIIAcc)

            ' I_DirCamVersSede, ordinal 137, ends the mirror block. The next column starts the
            ' _Comp group at 138.
            Me.dcI_DirCamVersSede = New DataColumn("I_DirCamVersSede", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_DirCamVersSede)

            ' Irpef_Comp opens a group of 25 columns, ordinals 138 to 162, whose names end in
            ' _Comp. Its I_ mirror group follows immediately at 163 to 187, so the offset between
            ' a _Comp column and its mirror is 25.
            Me.dcIrpef_Comp = New DataColumn("Irpef_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIrpef_Comp)

            Me.dcAddReg_Comp = New DataColumn("AddReg_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddReg_Comp)

            Me.dcAddCom_Comp = New DataColumn("AddCom_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddCom_Comp)

            Me.dcSostB11_Comp = New DataColumn("SostB11_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostB11_Comp)

            Me.dcC_Comp = New DataColumn("C_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_Comp)

            Me.dcCapEstM_Comp = New DataColumn("CapEstM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCapEstM_Comp)

            Me.dcRivalTFRM_Comp = New DataColumn("RivalTFRM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRivalTFRM_Comp)

            Me.dcAccTasSepM_Comp = New DataColumn("AccTasSepM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccTasSepM_Comp)

            Me.dcImpValFisM_Comp = New DataColumn("ImpValFisM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpValFisM_Comp)

            Me.dcAddBonusM_Comp = New DataColumn("AddBonusM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddBonusM_Comp)

            Me.dcMSez8_Comp = New DataColumn("MSez8_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMSez8_Comp)

            Me.dcMSez11_Comp = New DataColumn("MSez11_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMSez11_Comp)

            Me.dcImpNolRM_Comp = New DataColumn("ImpNolRM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpNolRM_Comp)

            Me.dcT_Comp = New DataColumn("T_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcT_Comp)

            Me.dcRW7_Comp = New DataColumn("RW7_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRW7_Comp)

            Me.dcRW6_Comp = New DataColumn("RW6_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRW6_Comp)

            Me.dcLM_Comp = New DataColumn("LM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLM_Comp)

            Me.dcQSez4_Comp = New DataColumn("QSez4_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQSez4_Comp)

            Me.dcQSez3_Comp = New DataColumn("QSez3_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQSez3_Comp)

            Me.dcEtica_Comp = New DataColumn("Etica_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEtica_Comp)

            Me.dcQSez22_Comp = New DataColumn("QSez22_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQSez22_Comp)

            ' EccIva_Comp, ordinal 159, is the last Decimal before the group's single text column.
            Me.dcEccIva_Comp = New DataColumn("EccIva_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccIva_Comp)

            ' EccCotrPre_Trib, ordinal 160, is a 4-character String column placed inside an
            ' otherwise Decimal group. Code that treats every _Comp group column as Decimal must
            ' skip it, and values longer than 4 characters are refused on assignment.
            Me.dcEccCotrPre_Trib = New DataColumn("EccCotrPre_Trib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEccCotrPre_Trib.MaxLength = 4
            Me.Columns.Add(Me.dcEccCotrPre_Trib)

            ' EccCotrPre_Comp is the Decimal column beside the text EccCotrPre_Trib. EccT_Comp at
            ' 162 then closes the _Comp group.
            Me.dcEccCotrPre_Comp = New DataColumn("EccCotrPre_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccCotrPre_Comp)

            Me.dcEccT_Comp = New DataColumn("EccT_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccT_Comp)

            ' I_Irpef_Comp at 163 opens the mirror of the _Comp group, in the same order. The
            ' mirror keeps the same column types, including its one text column.
            Me.dcI_Irpef_Comp = New DataColumn("I_Irpef_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Irpef_Comp)

            Me.dcI_AddReg_Comp = New DataColumn("I_AddReg_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddReg_Comp)

            Me.dcI_AddCom_Comp = New DataColumn("I_AddCom_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddCom_Comp)

            Me.dcI_SostB11_Comp = New DataColumn("I_SostB11_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostB11_Comp)

            Me.dcI_C_Comp = New DataColumn("I_C_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_C_Comp)

            Me.dcI_CapEstM_Comp = New DataColumn("I_CapEstM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_CapEstM_Comp)

            Me.dcI_RivalTFRM_Comp = New DataColumn("I_RivalTFRM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_RivalTFRM_Comp)

            Me.dcI_AccTasSepM_Comp = New DataColumn("I_AccTasSepM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AccTasSepM_Comp)

            Me.dcI_ImpValFisM_Comp = New DataColumn("I_ImpValFisM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpValFisM_Comp)

            Me.dcI_AddBonusM_Comp = New DataColumn("I_AddBonusM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_AddBonusM_Comp)

            Me.dcI_MSez8_Comp = New DataColumn("I_MSez8_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_MSez8_Comp)

            Me.dcI_MSez11_Comp = New DataColumn("I_MSez11_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_MSez11_Comp)

            Me.dcI_ImpNolRM_Comp = New DataColumn("I_ImpNolRM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpNolRM_Comp)

            Me.dcI_T_Comp = New DataColumn("I_T_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_T_Comp)

            Me.dcI_RW7_Comp = New DataColumn("I_RW7_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_RW7_Comp)

            Me.dcI_RW6_Comp = New DataColumn("I_RW6_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_RW6_Comp)

            Me.dcI_LM_Comp = New DataColumn("I_LM_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_LM_Comp)

            Me.dcI_QSez4_Comp = New DataColumn("I_QSez4_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_QSez4_Comp)

            Me.dcI_QSez3_Comp = New DataColumn("I_QSez3_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_QSez3_Comp)

            Me.dcI_Etica_Comp = New DataColumn("I_Etica_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Etica_Comp)

            Me.dcI_QSez22_Comp = New DataColumn("I_QSez22_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_QSez22_Comp)

            Me.dcI_EccIva_Comp = New DataColumn("I_EccIva_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_EccIva_Comp)

            ' I_EccCotrPre_Trib, ordinal 185, mirrors EccCotrPre_Trib with the same String type
            ' and 4-character cap. A value that fits one of the pair also fits the other.
            Me.dcI_EccCotrPre_Trib = New DataColumn("I_EccCotrPre_Trib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcI_EccCotrPre_Trib.MaxLength = 4
            Me.Columns.Add(Me.dcI_EccCotrPre_Trib)

            Me.dcI_EccCotrPre_Comp = New DataColumn("I_EccCotrPre_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_EccCotrPre_Comp)

            Me.dcI_EccT_Comp = New DataColumn("I_EccT_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_EccT_Comp)

            ' From here columns are added as small groups, each followed by its own I_ mirror
            ' group, instead of one long block. SostM_SezXVII at 188 starts a group of five ending
            ' with MSez17_Comp at 192, mirrored at 193 to 197.
            Me.dcSostM_SezXVII = New DataColumn("SostM_SezXVII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM_SezXVII)

            Me.dcSostM_SezXVII_IAcc = New DataColumn("SostM_SezXVII_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM_SezXVII_IAcc)

            Me.dcSostM_SezXVIII = New DataColumn("SostM_SezXVIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM_SezXVIII)

            ' SostM_SezXVII_IIAcc carries the full IIAcc suffix. Its mirror added below uses a
            ' shorter spelling.
            Me.dcSostM_SezXVII_IIAcc = New DataColumn("SostM_SezXVII_IIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostM_SezXVII_IIAcc)

            Me.dcMSez17_Comp = New DataColumn("MSez17_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMSez17_Comp)

            ' I_SostM_SezXVII at 193 begins the five-column mirror group. The order is the same as
            ' the group above, so each mirror sits 5 ordinals after its base column.
            Me.dcI_SostM_SezXVII = New DataColumn("I_SostM_SezXVII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM_SezXVII)

            Me.dcI_SostM_SezXVII_IAcc = New DataColumn("I_SostM_SezXVII_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM_SezXVII_IAcc)

            Me.dcI_SostM_SezXVIII = New DataColumn("I_SostM_SezXVIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM_SezXVIII)

            ' The mirror of SostM_SezXVII_IIAcc is named I_SostM_SezXVII_IIAc. It is the prefix
            ' plus a base name missing its last letter, so a lookup built by prefixing I_ to the
            ' base name will not find it by name; use this exact string.
            Me.dcI_SostM_SezXVII_IIAc = New DataColumn("I_SostM_SezXVII_IIAc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostM_SezXVII_IIAc)

            Me.dcI_MSez17_Comp = New DataColumn("I_MSez17_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_MSez17_Comp)

            ' SostT105_2 (198) and I_SostT105_2 (199) are added as an adjacent pair, so here the
            ' offset between a value and its mirror is 1.
            Me.dcSostT105_2 = New DataColumn("SostT105_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostT105_2)

            Me.dcI_SostT105_2 = New DataColumn("I_SostT105_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostT105_2)

            ' SostMX_Nov (200) and I_SostMX_Nov (201) follow the same adjacent-pair layout as
            ' SostT105_2.
            Me.dcSostMX_Nov = New DataColumn("SostMX_Nov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostMX_Nov)

            Me.dcI_SostMX_Nov = New DataColumn("I_SostMX_Nov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostMX_Nov)

            ' SostRC16 at 202 opens a group of 19 Decimal columns ending with RC16_Comp at 220.
            ' The mirror group follows at 221 to 239 in the same order, an offset of 19.
            Me.dcSostRC16 = New DataColumn("SostRC16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostRC16)

            Me.dcContrLavAutSport = New DataColumn("ContrLavAutSport", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcContrLavAutSport)

            Me.dcIRatConRifSpo = New DataColumn("IRatConRifSpo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIRatConRifSpo)

            Me.dcSostLM46c2 = New DataColumn("SostLM46c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostLM46c2)

            Me.dcSostT39 = New DataColumn("SostT39", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostT39)

            Me.dcSostT107_2 = New DataColumn("SostT107_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostT107_2)

            Me.dcSostW8 = New DataColumn("SostW8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW8)

            Me.dcSostW8_IAcc = New DataColumn("SostW8_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostW8_IAcc)

            Me.dcSostQ82 = New DataColumn("SostQ82", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ82)

            Me.dcSostQ98 = New DataColumn("SostQ98", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSostQ98)

            Me.dcImpSosAdegIni = New DataColumn("ImpSosAdegIni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpSosAdegIni)

            ' ImpAdegIniIrpef_I and ImpAdegIniOmesse_I end in _I as part of their own names. Their
            ' mirrors add I_ in front, so for example I_ImpAdegIniIrpef_I carries both a prefix
            ' and a suffix.
            Me.dcImpAdegIniIrpef_I = New DataColumn("ImpAdegIniIrpef_I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAdegIniIrpef_I)

            Me.dcImpAdegIniOmesse_I = New DataColumn("ImpAdegIniOmesse_I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAdegIniOmesse_I)

            Me.dcAcc2RatConRifSpo = New DataColumn("Acc2RatConRifSpo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAcc2RatConRifSpo)

            Me.dcIIAccRW8 = New DataColumn("IIAccRW8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccRW8)

            Me.dcIIAccImpSosAdegIni = New DataColumn("IIAccImpSosAdegIni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccImpSosAdegIni)

            Me.dcImpAdegIniIrpef_II = New DataColumn("ImpAdegIniIrpef_II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAdegIniIrpef_II)

            Me.dcImpAdegIniOmesse_II = New DataColumn("ImpAdegIniOmesse_II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAdegIniOmesse_II)

            ' RC16_Comp, ordinal 220, closes this group. It is the last unprefixed column before
            ' the mirror group.
            Me.dcRC16_Comp = New DataColumn("RC16_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRC16_Comp)

            ' I_SostRC16 at 221 starts the 19-column mirror group, mirroring SostRC16 at 202.
            Me.dcI_SostRC16 = New DataColumn("I_SostRC16", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostRC16)

            Me.dcI_ContrLavAutSport = New DataColumn("I_ContrLavAutSport", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ContrLavAutSport)

            Me.dcI_IRatConRifSpo = New DataColumn("I_IRatConRifSpo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IRatConRifSpo)

            Me.dcI_SostLM46c2 = New DataColumn("I_SostLM46c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostLM46c2)

            Me.dcI_SostT39 = New DataColumn("I_SostT39", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostT39)

            Me.dcI_SostT107_2 = New DataColumn("I_SostT107_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostT107_2)

            Me.dcI_SostW8 = New DataColumn("I_SostW8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW8)

            Me.dcI_SostW8_IAcc = New DataColumn("I_SostW8_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostW8_IAcc)

            Me.dcI_SostQ82 = New DataColumn("I_SostQ82", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ82)

            Me.dcI_SostQ98 = New DataColumn("I_SostQ98", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_SostQ98)

            Me.dcI_ImpSosAdegIni = New DataColumn("I_ImpSosAdegIni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpSosAdegIni)

            Me.dcI_ImpAdegIniIrpef_I = New DataColumn("I_ImpAdegIniIrpef_I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpAdegIniIrpef_I)

            Me.dcI_ImpAdegIniOmesse_I = New DataColumn("I_ImpAdegIniOmesse_I", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpAdegIniOmesse_I)

            Me.dcI_Acc2RatConRifSpo = New DataColumn("I_Acc2RatConRifSpo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_Acc2RatConRifSpo)

            Me.dcI_IIAccRW8 = New DataColumn("I_IIAccRW8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccRW8)

            Me.dcI_IIAccImpSosAdegIni = New DataColumn("I_IIAccImpSosAdegIni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_IIAccImpSosAdegIni)

            Me.dcI_ImpAdegIniIrpef_II = New DataColumn("I_ImpAdegIniIrpef_II", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpAdegIniIrpef_II)

            ' The mirror of ImpAdegIniOmesse_II is named I_ImpAdegIniOmesseII, with no underscore
            ' before II, unlike I_ImpAdegIniIrpef_II above it. Name-based lookups must use this
            ' exact spelling.
            Me.dcI_ImpAdegIniOmesseII = New DataColumn("I_ImpAdegIniOmesseII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_ImpAdegIniOmesseII)

            ' I_RC16_Comp, ordinal 239, ends the mirror group opposite RC16_Comp.
            Me.dcI_RC16_Comp = New DataColumn("I_RC16_Comp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_RC16_Comp)

            ' MaggIrpefCPB (240) and MaggAccImpSostCPB (241) are followed by their mirrors at 242
            ' and 243, an offset of 2. These are the last amount columns.
            Me.dcMaggIrpefCPB = New DataColumn("MaggIrpefCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggIrpefCPB)

            Me.dcMaggAccImpSostCPB = New DataColumn("MaggAccImpSostCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggAccImpSostCPB)

            Me.dcI_MaggIrpefCPB = New DataColumn("I_MaggIrpefCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_MaggIrpefCPB)

            Me.dcI_MaggAccImpSostCPB = New DataColumn("I_MaggAccImpSostCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcI_MaggAccImpSostCPB)

            ' Sys_NumArc, ordinal 244, is the third key column and is capped at 3 characters. Two
            ' rows with equal ChiavePadre and ChiaveCustom can coexist only if their Sys_NumArc
            ' values differ.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity, ordinal 245, is one of the two columns in this method with AllowDBNull
            ' False. Adding a row where it is DBNull throws NoNullAllowedException.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows added without an explicit value get generated numbers:
            ' the first such row gets 1, the next 2, and so on. Rows loaded with their own values
            ' keep them.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic, ordinal 246, is the last column. It has no AutoIncrement and no default,
            ' so every row must be given a value before it is added to the table, or the add
            ' throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The constraint must be added after all three of its columns are in Columns, because
            ' a UniqueConstraint over columns the table does not hold throws ArgumentException.
            ' The True argument makes it the primary key, which sets AllowDBNull False on
            ' ChiavePadre, ChiaveCustom and Sys_NumArc and enables Rows.Find on those three values
            ' in that order. While constraints are enforced, adding a row that repeats an existing
            ' combination, for example the same three key strings twice, throws
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_019", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub

#End Region


    End Class


#End Region



End Class

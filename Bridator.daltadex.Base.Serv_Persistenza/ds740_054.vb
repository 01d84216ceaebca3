' Defines the column layout of a typed data table nested in the ds740_054 data set. InitClass
' builds every column in a fixed order, keeping each DataColumn in a field. For each one it sets
' the .NET type, any length cap and the null rules, then adds it to the table's Columns
' collection. Most columns are whole-number Int64 amounts; the rest are a few Int16 counters, two
' Decimal columns, short fixed-width strings and one auto-numbered Int32. The method ends by
' adding a three-column unique constraint that also becomes the table's primary key. The read-only
' ...Column properties return the same DataColumn objects that InitClass stored, so callers can
' reach cells by column object rather than by name text.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_054
    Inherits DataSetBase

#Region " DataTable "

    Partial Public Class _740_054DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each column is made with the four-argument constructor: name, type, a Nothing expression
        ''' and Element mapping. None is computed, and each is written to XML as a child element,
        ''' not an attribute. Ordinals follow the order of the Add calls, so FLAG is 0, DatVar 1,
        ''' OraVar 2 and so on. Moving or inserting a line shifts the index of every later column
        ''' for any code that reads cells by position.
        ''' </summary>
        Private Sub InitClass()
            ' With a Nothing expression the column stores whatever is assigned; an expression
            ' string would instead make it read-only and derived from other columns.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to String columns. Setting a row value longer than the cap
            ' raises ArgumentException, so assigning "AB" here fails and the flag stays one
            ' character.
            dcFLAG.MaxLength = 1
            ' Columns.Add raises DuplicateNameException if a column named FLAG already exists, so
            ' InitClass can run only once for a given table instance.
            MyBase.Columns.Add(dcFLAG)
            ' DatVar is a String capped at 6 characters, so any value must already be text of at
            ' most six characters; a seven-character string is rejected when assigned.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            ' OraVar follows the same rule with a cap of 4 characters, so a five-character value
            ' raises ArgumentException on assignment.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            ' FlagEdit is another one-character string. With no default value set, a new row holds
            ' DBNull here until code assigns it.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre (4 characters) and, just below, ChiaveCustom (3 characters) form the
            ' first two parts of the composite key built at the end of the method.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry in ExtendedProperties is only metadata kept on the column for other
            ' code to read. It enforces nothing itself; uniqueness and non-null come from the
            ' UniqueConstraint added last.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            ' ChiaveCustom's 3-character cap means a key value such as "0012" is rejected before
            ' any uniqueness check takes place.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calc_H is Int16, so it accepts only -32768 to 32767. Assigning 40000 fails
            ' conversion, although the same number fits in any of the Int64 amount columns that
            ' follow.
            dcCalc_H = New DataColumn("Calc_H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_H)
            ' From here most amounts are Int64 and store only whole numbers. A value such as 12.5
            ' is not kept as given, because it is converted to an integer on assignment; only the
            ' two Decimal columns keep a fractional part.
            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin)
            dcTotCod1 = New DataColumn("TotCod1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1)
            dcTotRedParCPB = New DataColumn("TotRedParCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedParCPB)
            dcTotPerPar = New DataColumn("TotPerPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerPar)
            dcTotCod1Perdite = New DataColumn("TotCod1Perdite", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1Perdite)
            dcTotPerParCPB = New DataColumn("TotPerParCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerParCPB)
            dcProfessTotale = New DataColumn("ProfessTotale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProfessTotale)
            dcTotRedProfCPB = New DataColumn("TotRedProfCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedProfCPB)
            dcTotPerProfCPB = New DataColumn("TotPerProfCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerProfCPB)
            dcSocSempTotale = New DataColumn("SocSempTotale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSocSempTotale)
            dcTotSocSempCPB = New DataColumn("TotSocSempCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSocSempCPB)
            dcH17_I = New DataColumn("H17_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH17_I)
            dcH18c2_I = New DataColumn("H18c2_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18c2_I)
            dcH18_I = New DataColumn("H18_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18_I)
            dcH21_I = New DataColumn("H21_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH21_I)
            dcImpContrEst_I = New DataColumn("ImpContrEst_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpContrEst_I)
            dcTotSoggIvs = New DataColumn("TotSoggIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSoggIvs)
            dcTotSogg10 = New DataColumn("TotSogg10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogg10)
            dcTotSoggArtComm = New DataColumn("TotSoggArtComm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSoggArtComm)
            dcTotReddOrd_I_ZFU = New DataColumn("TotReddOrd_I_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddOrd_I_ZFU)
            dcTotPerdOrdIll_I_ZFU = New DataColumn("TotPerdOrdIll_I_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerdOrdIll_I_ZFU)
            dcTotPerdOrd_I_ZFU = New DataColumn("TotPerdOrd_I_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerdOrd_I_ZFU)
            dcTotPartArtProfZFU = New DataColumn("TotPartArtProfZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPartArtProfZFU)
            ' TotQuoMaggAcc_I_CPB breaks the Int64 pattern as Decimal, so it holds a value such as
            ' 1234.56 exactly. Code that copies it into an Int64 column loses the fraction.
            dcTotQuoMaggAcc_I_CPB = New DataColumn("TotQuoMaggAcc_I_CPB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotQuoMaggAcc_I_CPB)
            dcTotSogliaCPB_I = New DataColumn("TotSogliaCPB_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogliaCPB_I)
            dcTotSogliaCPBc2_I = New DataColumn("TotSogliaCPBc2_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogliaCPBc2_I)
            dcTotSogliaCPBc3_I = New DataColumn("TotSogliaCPBc3_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogliaCPBc3_I)
            ' The _II columns from here repeat many _I names above (RedMin, TotCod1, TotRedParCPB
            ' and others) with the same Int64 type. They are separate columns, so nothing in the
            ' table keeps a _II value in step with its _I counterpart.
            dcRedMin_II = New DataColumn("RedMin_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_II)
            dcTotCod1_II = New DataColumn("TotCod1_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1_II)
            dcTotRedParCPB_II = New DataColumn("TotRedParCPB_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedParCPB_II)
            dcTotCod1Perdite_II = New DataColumn("TotCod1Perdite_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1Perdite_II)
            dcTotPerPar_II = New DataColumn("TotPerPar_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerPar_II)
            dcTotPerParCPB_II = New DataColumn("TotPerParCPB_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerParCPB_II)
            dcH17_II = New DataColumn("H17_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH17_II)
            dcH18c2_II = New DataColumn("H18c2_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18c2_II)
            dcH18_II = New DataColumn("H18_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18_II)
            dcH21_II = New DataColumn("H21_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH21_II)
            dcImpContrEst_II = New DataColumn("ImpContrEst_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpContrEst_II)
            dcTotSoggIvs_II = New DataColumn("TotSoggIvs_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSoggIvs_II)
            dcTotSogg10_II = New DataColumn("TotSogg10_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogg10_II)
            dcTotSoggArtComm_II = New DataColumn("TotSoggArtComm_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSoggArtComm_II)
            dcTotReddOrd_II_ZFU = New DataColumn("TotReddOrd_II_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddOrd_II_ZFU)
            dcTotPerdOrdIll_II_ZFU = New DataColumn("TotPerdOrdIll_II_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerdOrdIll_II_ZFU)
            dcTotPerdOrd_II_ZFU = New DataColumn("TotPerdOrd_II_ZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerdOrd_II_ZFU)
            ' The _II counterpart is Decimal as well; these two are the only Decimal columns in
            ' the table.
            dcTotQuoMaggAcc_II_CPB = New DataColumn("TotQuoMaggAcc_II_CPB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotQuoMaggAcc_II_CPB)
            dcTotSogliaCPB_II = New DataColumn("TotSogliaCPB_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSogliaCPB_II)
            ' PartecipazioneISA goes back to the one-character string pattern used by FLAG, with
            ' the same ArgumentException for longer values.
            dcPartecipazioneISA = New DataColumn("PartecipazioneISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPartecipazioneISA.MaxLength = 1
            MyBase.Columns.Add(dcPartecipazioneISA)
            ' The H-named block that follows is a plain list of nullable Int64 columns. No
            ' expressions, defaults or relations link H7 to H8 or to any other column, so any
            ' total among them has to be worked out and stored by the caller.
            dcH7ReddMin = New DataColumn("H7ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH7ReddMin)
            dcH7 = New DataColumn("H7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH7)
            dcH8 = New DataColumn("H8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH8)
            dcH9SemplPiena = New DataColumn("H9SemplPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9SemplPiena)
            dcH9c1 = New DataColumn("H9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9c1)
            dcH9 = New DataColumn("H9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9)
            dcH10 = New DataColumn("H10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH10)
            dcH11 = New DataColumn("H11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH11)
            dcH12c1 = New DataColumn("H12c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH12c1)
            dcH12c2 = New DataColumn("H12c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH12c2)
            dcH14 = New DataColumn("H14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH14)
            dcH15 = New DataColumn("H15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH15)
            dcH16 = New DataColumn("H16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH16)
            dcH17 = New DataColumn("H17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH17)
            dcH18Imp = New DataColumn("H18Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18Imp)
            dcH18 = New DataColumn("H18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18)
            dcH19 = New DataColumn("H19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH19)
            dcH20c1 = New DataColumn("H20c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH20c1)
            dcH20 = New DataColumn("H20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH20)
            dcH21 = New DataColumn("H21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH21)
            dcH22 = New DataColumn("H22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH22)
            dcH23 = New DataColumn("H23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH23)
            dcH24 = New DataColumn("H24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH24)
            dcH25 = New DataColumn("H25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH25)
            ' PartArt13 sits among the Int64 amounts but is a one-character string, so it takes
            ' text and not a number.
            dcPartArt13 = New DataColumn("PartArt13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPartArt13.MaxLength = 1
            MyBase.Columns.Add(dcPartArt13)
            dcImpQuoRedTer = New DataColumn("ImpQuoRedTer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpQuoRedTer)
            dcImpArtCom = New DataColumn("ImpArtCom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpArtCom)
            dcImpLibPro = New DataColumn("ImpLibPro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpLibPro)
            dcTotArtComm = New DataColumn("TotArtComm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotArtComm)
            dcTotReddCassaPrev = New DataColumn("TotReddCassaPrev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrev)
            dcTotQuoRit_P = New DataColumn("TotQuoRit_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotQuoRit_P)
            dcTotQuoRit_A = New DataColumn("TotQuoRit_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotQuoRit_A)
            dcTotQuoRit = New DataColumn("TotQuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotQuoRit)
            dcTotImpSostScomputo = New DataColumn("TotImpSostScomputo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostScomputo)
            dcTotReddRicRieEst = New DataColumn("TotReddRicRieEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddRicRieEst)
            dcTotReddAgev30 = New DataColumn("TotReddAgev30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddAgev30)
            dcTotReddAgev10 = New DataColumn("TotReddAgev10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddAgev10)
            dcTotReddAgev50 = New DataColumn("TotReddAgev50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddAgev50)
            ' NumSezI and NumSezII are Int16 like Calc_H, so each is limited to 32767 and rejects
            ' larger counts on assignment.
            dcNumSezI = New DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI)
            dcNumSezII = New DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezII)
            ' Calc_Acc is also Int16, with the same -32768 to 32767 range.
            dcCalc_Acc = New DataColumn("Calc_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_Acc)
            ' The _Ires columns from here repeat names from the earlier groups (RedMin, TotCod1,
            ' the H series) as more independent Int64 columns. Values are not shared or copied
            ' between a name and its _Ires form.
            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_Ires)
            dcTotCod1_Ires = New DataColumn("TotCod1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1_Ires)
            dcTotPerPar_Ires = New DataColumn("TotPerPar_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerPar_Ires)
            dcTotCod1Perdite_Ires = New DataColumn("TotCod1Perdite_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1Perdite_Ires)
            dcProfessTotale_Ires = New DataColumn("ProfessTotale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProfessTotale_Ires)
            dcSocSempTotale_Ires = New DataColumn("SocSempTotale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSocSempTotale_Ires)
            dcRedMin_II_Ires = New DataColumn("RedMin_II_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_II_Ires)
            dcTotCod1_II_Ires = New DataColumn("TotCod1_II_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCod1_II_Ires)
            dcTotC1Perd_II_Ires = New DataColumn("TotC1Perd_II_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC1Perd_II_Ires)
            dcTotPerPar_II_Ires = New DataColumn("TotPerPar_II_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotPerPar_II_Ires)
            dcTotProvNolOccI_Ires = New DataColumn("TotProvNolOccI_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotProvNolOccI_Ires)
            dcTotProvNolOccII_Ires = New DataColumn("TotProvNolOccII_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotProvNolOccII_Ires)
            dcTotProvNolOcc_Ires = New DataColumn("TotProvNolOcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotProvNolOcc_Ires)
            dcH7ReddMin_Ires = New DataColumn("H7ReddMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH7ReddMin_Ires)
            dcH7_Ires = New DataColumn("H7_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH7_Ires)
            dcH8Ord_Ires = New DataColumn("H8Ord_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH8Ord_Ires)
            dcH9Ord_Ires = New DataColumn("H9Ord_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9Ord_Ires)
            dcH9SemplPiena_Ires = New DataColumn("H9SemplPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9SemplPiena_Ires)
            dcH9_Ires = New DataColumn("H9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH9_Ires)
            dcH10_Ires = New DataColumn("H10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH10_Ires)
            dcH11_Ires = New DataColumn("H11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH11_Ires)
            dcH12c1_Ires = New DataColumn("H12c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH12c1_Ires)
            dcH12c2_Ires = New DataColumn("H12c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH12c2_Ires)
            dcH14_Ires = New DataColumn("H14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH14_Ires)
            dcH15_Ires = New DataColumn("H15_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH15_Ires)
            dcH16_Ires = New DataColumn("H16_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH16_Ires)
            dcH17_Ires = New DataColumn("H17_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH17_Ires)
            dcH18Imp_Ires = New DataColumn("H18Imp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18Imp_Ires)
            dcH18_Ires = New DataColumn("H18_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcH18_Ires)
            ' PartArt11_Ires and PartArt13_Ires are one-character strings like PartArt13, with the
            ' same MaxLength rule.
            dcPartArt11_Ires = New DataColumn("PartArt11_Ires", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPartArt11_Ires.MaxLength = 1
            MyBase.Columns.Add(dcPartArt11_Ires)
            dcPartArt13_Ires = New DataColumn("PartArt13_Ires", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPartArt13_Ires.MaxLength = 1
            MyBase.Columns.Add(dcPartArt13_Ires)
            dcImpQuoRedTer_Ires = New DataColumn("ImpQuoRedTer_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpQuoRedTer_Ires)
            dcTotAccCed = New DataColumn("TotAccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotAccCed)
            ' NumRS is another Int16 counter with a ceiling of 32767.
            dcNumRS = New DataColumn("NumRS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumRS)
            ' BarISASezI and BarISASezII are single-character strings. Like every column here
            ' except the three key columns, Sys_Identity and Sys_NumDic, they may stay DBNull.
            dcBarISASezI = New DataColumn("BarISASezI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarISASezI.MaxLength = 1
            MyBase.Columns.Add(dcBarISASezI)
            dcBarISASezII = New DataColumn("BarISASezII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarISASezII.MaxLength = 1
            MyBase.Columns.Add(dcBarISASezII)
            ' TotReddCassaPrevI and II, and the Ib to IId variants below, are separate Int64
            ' columns. Nothing in the table ties them to TotReddCassaPrev, so each must be filled
            ' in on its own.
            dcTotReddCassaPrevI = New DataColumn("TotReddCassaPrevI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevI)
            dcTotReddCassaPrevII = New DataColumn("TotReddCassaPrevII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevII)
            dcTotImpSostScomputoI = New DataColumn("TotImpSostScomputoI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostScomputoI)
            dcTotImpSostScomputoII = New DataColumn("TotImpSostScomputoII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostScomputoII)
            dcReddGestSpett = New DataColumn("ReddGestSpett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddGestSpett)
            dcReddAttComm = New DataColumn("ReddAttComm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddAttComm)
            dcReddPrevDiv = New DataColumn("ReddPrevDiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddPrevDiv)
            dcTotReddCassaPrevIb = New DataColumn("TotReddCassaPrevIb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevIb)
            dcTotReddCassaPrevIc = New DataColumn("TotReddCassaPrevIc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevIc)
            dcTotReddCassaPrevId = New DataColumn("TotReddCassaPrevId", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevId)
            dcTotReddCassaPrevIIb = New DataColumn("TotReddCassaPrevIIb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevIIb)
            dcTotReddCassaPrevIIc = New DataColumn("TotReddCassaPrevIIc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevIIc)
            dcTotReddCassaPrevIId = New DataColumn("TotReddCassaPrevIId", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddCassaPrevIId)
            ' CP3NumMod is an Int16 count, while its amount partner CP3TotImp is Int64.
            dcCP3NumMod = New DataColumn("CP3NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCP3NumMod)
            dcCP3TotImp = New DataColumn("CP3TotImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCP3TotImp)
            dcTotRedditoCPB_I = New DataColumn("TotRedditoCPB_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedditoCPB_I)
            dcTotRedditoCPB_II = New DataColumn("TotRedditoCPB_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedditoCPB_II)
            ' Sys_NumArc is the third part of the composite key. It has no "PK" extended property,
            ' yet it is included in the constraint at the end, so uniqueness is judged on all
            ' three values together.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity must be Int32, and its AllowDBNull False does not trouble callers
            ' because AutoIncrement fills it. On an empty table, the first three rows receive 1, 2
            ' and 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement makes the table generate the value, so callers do not need to set
            ' Sys_Identity before adding a row.
            dcSys_Identity.AutoIncrement = True
            ' The seed and step apply to each table instance, so a second instance of this table
            ' type also begins at 1, and values are unique only within one table.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is Int32 and not null, but it has no auto-increment and no default. A row
            ' added without a value here raises NoNullAllowedException, so callers must set it
            ' first.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' This must run after all three key columns are in Columns, because a constraint can
            ' only use columns of its own table. The final True also makes these columns the
            ' table's PrimaryKey, which makes them non-nullable and lets Rows.Find search on the
            ' three values. For example, ("0001","001","A01") and ("0001","001","A02") can both
            ' exist, but adding ("0001","001","A01") again raises ConstraintException. String
            ' comparison follows the table's CaseSensitive setting; when it is False, "a01" and
            ' "A01" collide.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_054", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
        ''' <summary>
        ''' Returns the column object, not a cell value. Pass it to a row indexer, as in
        ''' row(table.FLAGColumn), to read a cell without the name lookup and spelling risk of
        ''' row("FLAG").
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' Gives the same object InitClass stored, so its MaxLength of 6 and other settings can be
        ''' read from here.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        ''' <summary>
        ''' Exposes the 4-character OraVar column. Setting MaxLength through this object changes the
        ''' table's own column, because no copy is made.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        ''' <summary>
        ''' Returns the FlagEdit column held in the field set by InitClass.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' ChiavePadre is the first of the three key columns. To look up a row with Rows.Find, pass
        ''' its value first, then ChiaveCustom, then Sys_NumArc, the order used in the constraint.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' Returns the second key column. Its value is compared together with the other two, so
        ''' this column's value alone may repeat across rows.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        ''' <summary>
        ''' Returns the Int16 Calc_H column. A value read through it comes back as a boxed Short, or
        ''' as DBNull if it was never set.
        ''' </summary>
        Public ReadOnly Property Calc_HColumn() As DataColumn
            Get
                Return dcCalc_H
            End Get
        End Property
        ''' <summary>
        ''' Returns RedMin, the first Int64 amount column. Cells left unset read as DBNull, not 0,
        ''' so callers must check for DBNull before converting.
        ''' </summary>
        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property
        ''' <summary>
        ''' Returns the TotCod1 column, which is independent of TotCod1_II and TotCod1_Ires.
        ''' </summary>
        Public ReadOnly Property TotCod1Column() As DataColumn
            Get
                Return dcTotCod1
            End Get
        End Property
        ''' <summary>
        ''' Returns the TotRedParCPB Int64 column; a cell never assigned still reads as DBNull.
        ''' </summary>
        Public ReadOnly Property TotRedParCPBColumn() As DataColumn
            Get
                Return dcTotRedParCPB
            End Get
        End Property
        ''' <summary>
        ''' Returns TotPerPar. Like the other getters, it hands back the stored field as it is, so
        ''' it gives a usable column only after InitClass has run.
        ''' </summary>
        Public ReadOnly Property TotPerParColumn() As DataColumn
            Get
                Return dcTotPerPar
            End Get
        End Property
        
    End Class
#End Region


End Class

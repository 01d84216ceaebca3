' Defines the typed table for record 740_009 inside the ds740_009 data set: a nested partial
' _740_009DataTable that derives from DataTableBase, keeps a long list of private DataColumn
' references, and has two Friend constructors. The parameterless constructor passes the fixed name
' 740_009 to the base, runs InitClass, and then sets the database folder, the reference year for
' unified databases, an empty schema, update order 0 and the program namespace. The constructor
' that takes a DataTable uses only that table's name and sets the same five properties without
' calling InitClass. Because both constructors are Friend, only code in the same assembly can
' create the table. The settings appear twice, once in each constructor, and must be edited
' together so that tables built either way point at the same database.
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_009
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_009DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Every column reference is declared As DataColumn with no initializer, so it starts as
        ''' Nothing. Neither constructor body assigns any of them directly, and a member that
        ''' dereferences one before it is set throws NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_P As DataColumn
        Private dcForzaQuadro As DataColumn
        ''' <summary>
        ''' The Provenienza stem appears again with the P34, P56, P57 and P80 prefixes further down.
        ''' Those are separate fields, so changing or assigning this one has no effect on them.
        ''' </summary>
        Private dcProvenienza As DataColumn
        Private dcP1DiCui1 As DataColumn
        Private dcP1Cal As DataColumn
        Private dcP2Dic As DataColumn
        Private dcP2Spe As DataColumn
        Private dcP3Dis As DataColumn
        Private dcP3 As DataColumn
        ''' <summary>
        ''' The P4 columns come in four sets of seven: Rata, Rim, Dic, Ali, DiffFlag, Diff and Spe.
        ''' The first set has no suffix and the others end in _2, _3 and _4. A field added to one
        ''' set needs its counterpart in each of the others, in the same position, to keep the sets
        ''' aligned.
        ''' </summary>
        Private dcP4Rata As DataColumn
        Private dcP4Rim As DataColumn
        Private dcP4Dic As DataColumn
        Private dcP4Ali As DataColumn
        Private dcP4DiffFlag As DataColumn
        Private dcP4Diff As DataColumn
        Private dcP4Spe As DataColumn
        Private dcP4Rata_2 As DataColumn
        Private dcP4Rim_2 As DataColumn
        Private dcP4Dic_2 As DataColumn
        Private dcP4Ali_2 As DataColumn
        Private dcP4DiffFlag_2 As DataColumn
        Private dcP4Diff_2 As DataColumn
        Private dcP4Spe_2 As DataColumn
        Private dcP4Rata_3 As DataColumn
        Private dcP4Rim_3 As DataColumn
        Private dcP4Dic_3 As DataColumn
        Private dcP4Ali_3 As DataColumn
        Private dcP4DiffFlag_3 As DataColumn
        Private dcP4Diff_3 As DataColumn
        Private dcP4Spe_3 As DataColumn
        Private dcP4Rata_4 As DataColumn
        Private dcP4Rim_4 As DataColumn
        Private dcP4Dic_4 As DataColumn
        Private dcP4Ali_4 As DataColumn
        Private dcP4DiffFlag_4 As DataColumn
        Private dcP4Diff_4 As DataColumn
        Private dcP4Spe_4 As DataColumn
        ''' <summary>
        ''' NumIns_P4 follows all four P4 sets rather than sitting inside one. The same NumIns_
        ''' prefix plus a group tag is used for most groups below, so searching for NumIns_ finds
        ''' nearly all of them.
        ''' </summary>
        Private dcNumIns_P4 As DataColumn
        Private dcP5Rata As DataColumn
        Private dcP5Dic As DataColumn
        Private dcP5Spe As DataColumn
        ''' <summary>
        ''' The P6 columns come in pairs of Rata and Dic, repeated with the _2 and _3 suffixes. The
        ''' NumIns_RP6 field declared between the first and second pair is tagged RP6, not P6, so a
        ''' search for NumIns_P6 will not find it.
        ''' </summary>
        Private dcP6Rata As DataColumn
        Private dcP6Dic As DataColumn
        Private dcNumIns_RP6 As DataColumn
        Private dcP6Rata_2 As DataColumn
        Private dcP6Dic_2 As DataColumn
        Private dcP6Rata_3 As DataColumn
        Private dcP6Dic_3 As DataColumn
        ''' <summary>
        ''' The P7 group and the P7B group starting at dcP7BCalcTotInt run in parallel. P7B has no
        ''' counterparts for Dic, Spe, Dic2 or Spe2, and its deduction field ends in _r2 where this
        ''' group's ends in _r1.
        ''' </summary>
        Private dcP7CalcTotInt As DataColumn
        Private dcP7MutuoCont As DataColumn
        Private dcP7CostoAcqImmo As DataColumn
        Private dcP7InteressiPagati As DataColumn
        Private dcP7CapitaleMutuo As DataColumn
        Private dcP7CapRimb As DataColumn
        Private dcP7CapNewMutuo As DataColumn
        Private dcP7Int As DataColumn
        Private dcP7OnAcc As DataColumn
        Private dcP7Ali As DataColumn
        Private dcP7Dic As DataColumn
        Private dcP7Spe As DataColumn
        Private dcP7Dic2 As DataColumn
        Private dcP7Spe2 As DataColumn
        Private dcP7ImpCalc As DataColumn
        Private dcP7Detr_r1 As DataColumn
        Private dcP7NoAbPrinc As DataColumn
        Private dcP7BCalcTotInt As DataColumn
        Private dcP7BMutuoCont As DataColumn
        Private dcP7BCostoAcqImmo As DataColumn
        Private dcP7BInteressiPagati As DataColumn
        Private dcP7BCapitaleMutuo As DataColumn
        Private dcP7BCapRimb As DataColumn
        Private dcP7BCapNewMutuo As DataColumn
        Private dcP7BInt As DataColumn
        Private dcP7BOnAcc As DataColumn
        Private dcP7BAli As DataColumn
        Private dcP7BImpCalc As DataColumn
        Private dcP7Detr_r2 As DataColumn
        Private dcP7BNoAbPrinc As DataColumn
        Private dcNumIns_P7 As DataColumn
        Private dcNumIns_Oneri As DataColumn
        ''' <summary>
        ''' The TotAltriOneri fields pair a plain total with a RAP variant for 19 and 26. The three
        ''' 30_ fields have no RAP partner.
        ''' </summary>
        Private dcTotAltriOneri19 As DataColumn
        Private dcTotAltriOneri19RAP As DataColumn
        Private dcTotAltriOneri26 As DataColumn
        Private dcTotAltriOneri26RAP As DataColumn
        Private dcTotAltriOneri30_71 As DataColumn
        Private dcTotAltriOneri30_76 As DataColumn
        Private dcTotAltriOneri30_90 As DataColumn
        ''' <summary>
        ''' The P14 fields mix entered values, marked by the Man suffix, with plain values of the
        ''' same stem; Importo and Prezzo also have Succ variants. The canone and riscatto totals
        ''' for P14 are declared much later, after dcP60_TotRate70.
        ''' </summary>
        Private dcP14DataLeasing As DataColumn
        Private dcP14Anni As DataColumn
        Private dcP14ImportoMan As DataColumn
        Private dcP14Importo As DataColumn
        Private dcP14PrezzoMan As DataColumn
        Private dcP14Prezzo As DataColumn
        Private dcNumIns_P14 As DataColumn
        Private dcP14ImportoSucc As DataColumn
        Private dcP14PrezzoSucc As DataColumn
        Private dcP15Calc As DataColumn
        Private dcP15TotSpeSan As DataColumn
        Private dcP15c2 As DataColumn
        Private dcP15c3 As DataColumn
        Private dcP15c4 As DataColumn
        Private dcP15c5 As DataColumn
        Private dcP15c6 As DataColumn
        Private dcP15c7 As DataColumn
        Private dcP15c8 As DataColumn
        Private dcP1_19 As DataColumn
        Private dcP21Tot As DataColumn
        Private dcP21Alt As DataColumn
        Private dcP21RO As DataColumn
        Private dcP21TotCont As DataColumn
        Private dcP22CodFis As DataColumn
        Private dcP22 As DataColumn
        Private dcP22_3 As DataColumn
        Private dcP22BCodFis As DataColumn
        Private dcP22B As DataColumn
        Private dcP22B_3 As DataColumn
        Private dcP22CCodFis As DataColumn
        Private dcP22C As DataColumn
        Private dcP22C_3 As DataColumn
        Private dcNumIns_P22 As DataColumn
        Private dcP23CalcLav As DataColumn
        Private dcP23TotContrVers As DataColumn
        Private dcP23CalcContrLav As DataColumn
        Private dcP23ContrLav As DataColumn
        Private dcP23RipY As DataColumn
        Private dcP23Dic As DataColumn
        Private dcP23Spe As DataColumn
        Private dcP24 As DataColumn
        Private dcNumIns_P24 As DataColumn
        Private dcP25 As DataColumn
        ''' <summary>
        ''' The P26 columns form seven sets of four: Cod, c1, Dic and Spe. Unlike the P4 sets, even
        ''' the first set has a suffix, _1, so the suffixes run from _1 to _7.
        ''' </summary>
        Private dcP26Cod_1 As DataColumn
        Private dcP26c1_1 As DataColumn
        Private dcP26Dic_1 As DataColumn
        Private dcP26Spe_1 As DataColumn
        Private dcP26Cod_2 As DataColumn
        Private dcP26c1_2 As DataColumn
        Private dcP26Dic_2 As DataColumn
        Private dcP26Spe_2 As DataColumn
        Private dcP26Cod_3 As DataColumn
        Private dcP26c1_3 As DataColumn
        Private dcP26Dic_3 As DataColumn
        Private dcP26Spe_3 As DataColumn
        Private dcP26Cod_4 As DataColumn
        Private dcP26c1_4 As DataColumn
        Private dcP26Dic_4 As DataColumn
        Private dcP26Spe_4 As DataColumn
        Private dcP26Cod_5 As DataColumn
        Private dcP26c1_5 As DataColumn
        Private dcP26Dic_5 As DataColumn
        Private dcP26Spe_5 As DataColumn
        Private dcP26Cod_6 As DataColumn
        Private dcP26c1_6 As DataColumn
        Private dcP26Dic_6 As DataColumn
        Private dcP26Spe_6 As DataColumn
        Private dcP26Cod_7 As DataColumn
        Private dcP26c1_7 As DataColumn
        Private dcP26Dic_7 As DataColumn
        Private dcP26Spe_7 As DataColumn
        Private dcNumIns_P26 As DataColumn
        ''' <summary>
        ''' P27 to P30 each have a c1, c2 and c3 column, and P27 also has SogCar. The _Irpef fields
        ''' for these same tags are declared near the end of the list.
        ''' </summary>
        Private dcP27SogCar As DataColumn
        Private dcP27c1 As DataColumn
        Private dcP27c2 As DataColumn
        Private dcP27c3 As DataColumn
        Private dcP28c1 As DataColumn
        Private dcP28c2 As DataColumn
        Private dcP28c3 As DataColumn
        Private dcP29c1 As DataColumn
        Private dcP29c2 As DataColumn
        Private dcP29c3 As DataColumn
        Private dcP30c1 As DataColumn
        Private dcP30c2 As DataColumn
        Private dcP30c3 As DataColumn
        ''' <summary>
        ''' NumIns_P32 is declared before the P32 columns it is named after, unlike the NumIns
        ''' fields of other groups, which follow their columns.
        ''' </summary>
        Private dcNumIns_P32 As DataColumn
        Private dcP32DatStipSon As DataColumn
        Private dcP32SpesaManSon As DataColumn
        Private dcP32SpesaSon As DataColumn
        Private dcP32IntSon As DataColumn
        Private dcP32SpesaMan As DataColumn
        Private dcP32Spesa As DataColumn
        Private dcP32Int As DataColumn
        Private dcP32Tot As DataColumn
        Private dcP33Restituite As DataColumn
        Private dcP33Residuo As DataColumn
        Private dcP33Totale As DataColumn
        Private dcNumIns_P34 As DataColumn
        Private dcP34ParIva As DataColumn
        Private dcP34Imp As DataColumn
        Private dcP34Deduzione As DataColumn
        Private dcP34RL34 As DataColumn
        Private dcP34TotaleImporto As DataColumn
        Private dcP34Res2021 As DataColumn
        Private dcP34Res2020 As DataColumn
        Private dcP34Res2019 As DataColumn
        Private dcP34Provenienza As DataColumn
        Private dcP34ProStato As DataColumn
        Private dcP36c1 As DataColumn
        Private dcP36c2 As DataColumn
        Private dcP36c3 As DataColumn
        Private dcP36ResiduoNew As DataColumn
        Private dcP36Residuo As DataColumn
        Private dcP36ResiduoPrec As DataColumn
        Private dcP36ResiduoPrecPrec As DataColumn
        Private dcP36_Irpef As DataColumn
        Private dcP39Tot As DataColumn
        Private dcNumIns_IIIA As DataColumn
        Private dcNumIns_IIIB As DataColumn
        Private dcNumIns_IIIC As DataColumn
        ''' <summary>
        ''' The P48 and P49 totals use one shared list of numeric suffixes plus BonusVerde. P49 also
        ''' has TotDetrRN, so the two groups are not a strict one-to-one match.
        ''' </summary>
        Private dcP48Tot60 As DataColumn
        Private dcP48Tot50 As DataColumn
        Private dcP48Tot65 As DataColumn
        Private dcP48Tot70 As DataColumn
        Private dcP48Tot75 As DataColumn
        Private dcP48Tot80 As DataColumn
        Private dcP48Tot85 As DataColumn
        Private dcP48Tot90 As DataColumn
        Private dcP48Tot110 As DataColumn
        Private dcP48TotBonusVerde As DataColumn
        Private dcP49Tot60 As DataColumn
        Private dcP49Tot50 As DataColumn
        Private dcP49Tot65 As DataColumn
        Private dcP49Tot70 As DataColumn
        Private dcP49Tot75 As DataColumn
        Private dcP49Tot80 As DataColumn
        Private dcP49Tot85 As DataColumn
        Private dcP49Tot90 As DataColumn
        Private dcP49Tot110 As DataColumn
        Private dcP49TotDetrRN As DataColumn
        Private dcP49TotBonusVerde As DataColumn
        ''' <summary>
        ''' The P56 columns form a first set and a second set whose names end in 2 or use Per2C4.
        ''' The second set has no counterpart for Perc but adds ParIva, so the two sets cannot be
        ''' handled by pairing names alone.
        ''' </summary>
        Private dcNumIns_P56 As DataColumn
        Private dcP56_Codice As DataColumn
        Private dcP56_Anno As DataColumn
        Private dcP56_ImportoSpesa As DataColumn
        Private dcP56_Perc As DataColumn
        Private dcP56_Importo As DataColumn
        Private dcP56_ImportoCalc As DataColumn
        Private dcP56_PerC4 As DataColumn
        Private dcP56_Rata As DataColumn
        Private dcP56_Opzione As DataColumn
        Private dcP56_ImportoRata As DataColumn
        Private dcP56_TotRataSpett As DataColumn
        Private dcP56_TotRataSpett56 As DataColumn
        Private dcNumIns_P56C As DataColumn
        Private dcP56_ParIva As DataColumn
        Private dcP56_Codice2 As DataColumn
        Private dcP56_Anno2 As DataColumn
        Private dcP56_ImportoSpesa2 As DataColumn
        Private dcP56_ImportoCalc2 As DataColumn
        Private dcP56_Per2C4 As DataColumn
        Private dcP56_Rata2 As DataColumn
        Private dcP56_Opzione2 As DataColumn
        Private dcP56_ImportoRata2 As DataColumn
        Private dcP56_TotRSpet110_4 As DataColumn
        Private dcP56_TotRSpet110c_4 As DataColumn
        Private dcP56_TotRSpet110_5 As DataColumn
        Private dcP56_TotRSpet110c_5 As DataColumn
        Private dcP56_TotRataSpe110_4 As DataColumn
        Private dcP56_TotRataSpe110_5 As DataColumn
        Private dcP56_TotRataSpett2 As DataColumn
        Private dcP56_TotRSpet90 As DataColumn
        Private dcP56_TotRSpet90_56 As DataColumn
        Private dcP56_TotRSpet90_56c As DataColumn
        Private dcP56_TotRSpet70 As DataColumn
        Private dcP56_TotRSpet70_56 As DataColumn
        Private dcP56_TotRSpet70_56c As DataColumn
        Private dcNumIns_P57 As DataColumn
        ''' <summary>
        ''' The P57 columns form two sets, the second ending in _2. Their provenance and property-id
        ''' fields, also in _2 pairs, are declared further down, after dcP26ErogTrust_Irpef.
        ''' </summary>
        Private dcP57_NRata As DataColumn
        Private dcP57_SpeArredo As DataColumn
        Private dcP57_Perc As DataColumn
        Private dcP57_Importo As DataColumn
        Private dcP57_Calc As DataColumn
        Private dcP57_ImportoC2 As DataColumn
        Private dcP57_ImpoRata As DataColumn
        Private dcP57_NRata_2 As DataColumn
        Private dcP57_SpeArredo_2 As DataColumn
        Private dcP57_Perc_2 As DataColumn
        Private dcP57_Importo_2 As DataColumn
        Private dcP57_Calc_2 As DataColumn
        Private dcP57_ImportoC2_2 As DataColumn
        Private dcP57_ImpoRata_2 As DataColumn
        Private dcP57_TotRateMod As DataColumn
        Private dcP57TotRate As DataColumn
        Private dcP58_SpeseCalc As DataColumn
        Private dcP58_35Anni As DataColumn
        Private dcP58_SpeArredo As DataColumn
        Private dcP58_Perc As DataColumn
        Private dcP58_Importo As DataColumn
        ''' <summary>
        ''' dcE58_ImpRata and dcE59_ImpRata below start with E rather than P. A search for dcP58 or
        ''' dcP59 misses them, although they are declared among the P58 and P59 columns.
        ''' </summary>
        Private dcE58_ImpRata As DataColumn
        Private dcP59_NRata As DataColumn
        Private dcP59_Importo As DataColumn
        Private dcE59_ImpRata As DataColumn
        Private dcP59_ImportoRata As DataColumn
        Private dcP60_TotRateC1 As DataColumn
        Private dcP60_TotRateC2 As DataColumn
        Private dcP60_TotRateC3 As DataColumn
        Private dcP60_TotRateC4 As DataColumn
        Private dcNumIns_SezIV As DataColumn
        ''' <summary>
        ''' The P65 rates and the P66 deductions share one suffix list, in which 60 comes last,
        ''' after 110. This order differs from the P48 and P49 lists, where 60 comes first. P66 adds
        ''' a TotDetrazione total.
        ''' </summary>
        Private dcP65Rata50 As DataColumn
        Private dcP65Rata55 As DataColumn
        Private dcP65Rata65 As DataColumn
        Private dcP65Rata70 As DataColumn
        Private dcP65Rata75 As DataColumn
        Private dcP65Rata80 As DataColumn
        Private dcP65Rata85 As DataColumn
        Private dcP65Rata90 As DataColumn
        Private dcP65Rata110 As DataColumn
        Private dcP65Rata60 As DataColumn
        Private dcP66Detrazione50 As DataColumn
        Private dcP66Detrazione55 As DataColumn
        Private dcP66Detrazione65 As DataColumn
        Private dcP66Detrazione70 As DataColumn
        Private dcP66Detrazione75 As DataColumn
        Private dcP66Detrazione80 As DataColumn
        Private dcP66Detrazione85 As DataColumn
        Private dcP66Detrazione90 As DataColumn
        Private dcP66Detrazione110 As DataColumn
        Private dcP66Detrazione60 As DataColumn
        Private dcP66TotDetrazione As DataColumn
        ''' <summary>
        ''' The P71 columns form six sets of six. The first set has no suffix, and the others end in
        ''' the bare digits 2 to 6 with no underscore, unlike the underscore suffixes used by P4 and
        ''' P57.
        ''' </summary>
        Private dcP71Tipologia As DataColumn
        Private dcP71Giorni As DataColumn
        Private dcP71GiorniCalc As DataColumn
        Private dcP71Perc As DataColumn
        Private dcP71PercCalc As DataColumn
        Private dcP71Canone As DataColumn
        Private dcP71Tipologia2 As DataColumn
        Private dcP71Giorni2 As DataColumn
        Private dcP71GiorniCalc2 As DataColumn
        Private dcP71Perc2 As DataColumn
        Private dcP71PercCalc2 As DataColumn
        Private dcP71Canone2 As DataColumn
        Private dcP71Tipologia3 As DataColumn
        Private dcP71Giorni3 As DataColumn
        Private dcP71GiorniCalc3 As DataColumn
        Private dcP71Perc3 As DataColumn
        Private dcP71PercCalc3 As DataColumn
        Private dcP71Canone3 As DataColumn
        Private dcP71Tipologia4 As DataColumn
        Private dcP71Giorni4 As DataColumn
        Private dcP71GiorniCalc4 As DataColumn
        Private dcP71Perc4 As DataColumn
        Private dcP71PercCalc4 As DataColumn
        Private dcP71Canone4 As DataColumn
        Private dcP71Tipologia5 As DataColumn
        Private dcP71Giorni5 As DataColumn
        Private dcP71GiorniCalc5 As DataColumn
        Private dcP71Perc5 As DataColumn
        Private dcP71PercCalc5 As DataColumn
        Private dcP71Canone5 As DataColumn
        Private dcP71Tipologia6 As DataColumn
        Private dcP71Giorni6 As DataColumn
        Private dcP71GiorniCalc6 As DataColumn
        Private dcP71Perc6 As DataColumn
        Private dcP71PercCalc6 As DataColumn
        Private dcP71Canone6 As DataColumn
        Private dcNumIns_P71 As DataColumn
        ''' <summary>
        ''' In the P72 columns, Giorni1 and Giorni2 are two distinct fields within one set. The
        ''' second set is marked by a trailing _2, giving names such as Giorni1_2, which differ from
        ''' Giorni2 only by that suffix.
        ''' </summary>
        Private dcP72Giorni1 As DataColumn
        Private dcP72Giorni2 As DataColumn
        Private dcP72Perc As DataColumn
        Private dcP72PercCalc As DataColumn
        Private dcP72Giorni1_2 As DataColumn
        Private dcP72Giorni2_2 As DataColumn
        Private dcP72Perc_2 As DataColumn
        Private dcP72PercCalc_2 As DataColumn
        Private dcNumIns_P72 As DataColumn
        Private dcP73Ettari As DataColumn
        Private dcP73SP_ROII As DataColumn
        Private dcP73 As DataColumn
        Private dcP73Calc As DataColumn
        ''' <summary>
        ''' The counter for this group puts NumIns after the tag, as P80NumIns, and P90 does the
        ''' same with P90_NumIns. A search for the NumIns_ prefix misses both.
        ''' </summary>
        Private dcP80NumIns As DataColumn
        Private dcP80ParIva As DataColumn
        Private dcP80CodId As DataColumn
        Private dcP80TipoInv As DataColumn
        Private dcP80AmmInv As DataColumn
        Private dcP80Codice As DataColumn
        Private dcP80AmmDetr As DataColumn
        Private dcP80AmmDetr50 As DataColumn
        Private dcP80TotDetr As DataColumn
        Private dcP80TotDetr50 As DataColumn
        Private dcP80Interessi As DataColumn
        Private dcP80Detraz As DataColumn
        Private dcP80Ecced As DataColumn
        Private dcP80Provenienza As DataColumn
        Private dcP80ProStato As DataColumn
        ''' <summary>
        ''' AmmDetrCod1 and AmmDetrCod2 continue as AmmDetrCod3, AmmDetrCod4 and AmmDetrTOT much
        ''' further down. All five need to be considered together when changing this group.
        ''' </summary>
        Private dcP80AmmDetrCod1 As DataColumn
        Private dcP80AmmDetrCod2 As DataColumn
        Private dcP82 As DataColumn
        Private dcP83Cod_1 As DataColumn
        Private dcP83Dic_1 As DataColumn
        Private dcP83_1 As DataColumn
        Private dcP83Cod_2 As DataColumn
        Private dcP83Dic_2 As DataColumn
        Private dcP83_2 As DataColumn
        Private dcNumIns_P83 As DataColumn
        Private dcP90_Codice As DataColumn
        Private dcP90_Importo As DataColumn
        Private dcP90_NumIns As DataColumn
        Private dcP91_ImportoC1 As DataColumn
        Private dcP91_ImportoC2 As DataColumn
        Private dcP91_ImportoC3 As DataColumn
        Private dcP91_ImportoC4 As DataColumn
        ''' <summary>
        ''' The PA fields here are mixed with bare tags such as dcP12, dcP29 and dcP33. dcP29 and
        ''' dcP33 are separate fields from dcP29c1 to dcP29c3 and from dcP33Restituite, dcP33Residuo
        ''' and dcP33Totale declared earlier.
        ''' </summary>
        Private dcPA1_NumSco As DataColumn
        Private dcPA1_Importo As DataColumn
        Private dcPA1_NumFat As DataColumn
        Private dcPA1_Fattura As DataColumn
        Private dcPA2NumDoc As DataColumn
        Private dcPA3_SoggPorta As DataColumn
        Private dcPA7_MutuoAcq As DataColumn
        Private dcPA8 As DataColumn
        Private dcPA10 As DataColumn
        Private dcP12 As DataColumn
        Private dcPA14 As DataColumn
        Private dcP16 As DataColumn
        Private dcPA18 As DataColumn
        Private dcPA25_Hand As DataColumn
        Private dcP29 As DataColumn
        Private dcP33 As DataColumn
        Private dcPA_BarDocumenta As DataColumn
        Private dcPA_NumAuto As DataColumn
        Private dcPA38 As DataColumn
        Private dcPA39 As DataColumn
        Private dcP40 As DataColumn
        Private dcP44 As DataColumn
        Private dcP45 As DataColumn
        Private dcP46 As DataColumn
        Private dcP47 As DataColumn
        Private dcP48 As DataColumn
        Private dcP81Bar As DataColumn
        Private dcP14Bar As DataColumn
        Private dcPA43 As DataColumn
        Private dcP41Rist As DataColumn
        Private dcP41Anni As DataColumn
        Private dcP23Bar As DataColumn
        Private dcP32Bar As DataColumn
        Private dcP41Verde As DataColumn
        ''' <summary>
        ''' The P61Tipo numbering runs from 1 to 16 and then jumps to 30 to 33. Code that builds
        ''' these names in a loop from 1 to a count would not reach the later four.
        ''' </summary>
        Private dcP61Tipo1 As DataColumn
        Private dcP61Tipo2 As DataColumn
        Private dcP61Tipo3 As DataColumn
        Private dcP61Tipo4 As DataColumn
        Private dcP61Tipo5 As DataColumn
        Private dcP61Tipo6 As DataColumn
        Private dcP61Tipo7 As DataColumn
        Private dcP61Tipo8 As DataColumn
        Private dcP61Tipo9 As DataColumn
        Private dcP61Tipo10 As DataColumn
        Private dcP61Tipo11 As DataColumn
        Private dcP61Tipo12 As DataColumn
        Private dcP61Tipo13 As DataColumn
        Private dcP61Tipo14 As DataColumn
        Private dcP61Tipo15 As DataColumn
        Private dcP61Tipo16 As DataColumn
        Private dcP61Tipo30 As DataColumn
        Private dcP61Tipo31 As DataColumn
        Private dcP61Tipo32 As DataColumn
        Private dcP61Tipo33 As DataColumn
        Private dcP61Immobili As DataColumn
        ''' <summary>
        ''' dcP71Tipo1 to dcP71Tipo3 are separate from the dcP71Tipologia fields in the P71 sets
        ''' above, despite the shared prefix.
        ''' </summary>
        Private dcP71Tipo1 As DataColumn
        Private dcP71Tipo2 As DataColumn
        Private dcP71Tipo3 As DataColumn
        Private dcP72Canoni As DataColumn
        Private dcPromemo As DataColumn
        ''' <summary>
        ''' Several of these _Irpef fields gain a _Rip partner further down, such as
        ''' dcP8Tot_Irpef_Rip and dcP15Altro_Irpef_Rip; the others have none.
        ''' </summary>
        Private dcP8Tot_Irpef As DataColumn
        Private dcP15Altro_Irpef As DataColumn
        Private dcP26ONG_Irpef As DataColumn
        Private dcP26ONLUS_Irpef As DataColumn
        Private dcP83_Irpef As DataColumn
        Private dcP27_Irpef As DataColumn
        Private dcP28_Irpef As DataColumn
        Private dcP29_Irpef As DataColumn
        Private dcP30_Irpef As DataColumn
        Private dcP39_Irpef As DataColumn
        ''' <summary>
        ''' These P60 totals sit apart from dcP60_TotRateC1 to dcP60_TotRateC4 declared earlier,
        ''' although they share the P60_TotRate stem.
        ''' </summary>
        Private dcP60_TotRate50 As DataColumn
        Private dcP60_TotRate110 As DataColumn
        Private dcP60_TotRate90 As DataColumn
        Private dcP60_TotRate70 As DataColumn
        Private dcP14TotCanoneMin35 As DataColumn
        Private dcP14TotCanoneSup35 As DataColumn
        Private dcP14CapCanone As DataColumn
        Private dcP14TotRiscatMin35 As DataColumn
        Private dcP14TotRiscatSup35 As DataColumn
        Private dcP14CapRiscat As DataColumn
        Private dcP26ErogTrust_Irpef As DataColumn
        ''' <summary>
        ''' Provenance, fiscal-code and state fields exist once for each P57 set, with the second
        ''' set again ending in _2.
        ''' </summary>
        Private dcP57Provenienza As DataColumn
        Private dcP57ProCodFis As DataColumn
        Private dcP57ProStato As DataColumn
        Private dcP57Provenienza_2 As DataColumn
        Private dcP57ProCodFis_2 As DataColumn
        Private dcP57ProStato_2 As DataColumn
        Private dcP57_IdImmobile As DataColumn
        Private dcP57_IdFab As DataColumn
        Private dcP57_IdImmobile_2 As DataColumn
        Private dcP57_IdFab_2 As DataColumn
        Private dcNumIns_P59 As DataColumn
        Private dcP59_TotRateMod As DataColumn
        Private dcP56Provenienza As DataColumn
        Private dcP56ProStato As DataColumn
        Private dcP8Tot_Irpef_Rip As DataColumn
        Private dcP15Altro_Irpef_Rip As DataColumn
        Private dcP15Spese_RP1_RP3 As DataColumn
        Private dcP80AmmDetrCod3 As DataColumn
        Private dcP80AmmDetrCod4 As DataColumn
        Private dcP80AmmDetrTOT As DataColumn
        Private dcP80TotAmmInv_Ult As DataColumn
        Private dcP80TotAmmInv As DataColumn
        ''' <summary>
        ''' The SuperBonus fields pair Pres with Prec for IIIA, IV and IIIC. P166 and P167 have only
        ''' a Pres field.
        ''' </summary>
        Private dcPresSuperBonus_IIIA As DataColumn
        Private dcSuperBonusPrec_IIIA As DataColumn
        Private dcPresSuperBonus_IV As DataColumn
        Private dcSuperBonusPrec_IV As DataColumn
        Private dcPresSuperBonus_IIIC As DataColumn
        Private dcSuperBonusPrec_IIIC As DataColumn
        Private dcPresSuperBonus_P166 As DataColumn
        Private dcPresSuperBonus_P167 As DataColumn
        Private dcP56_TotRataSp50c2 As DataColumn
        Private dcP56_TotRataSp50c256C As DataColumn
        Private dcP56_TotRataSpett345 As DataColumn
        Private dcP56_TotRataSpett345C As DataColumn
        Private dcP57_TotRP57c3N As DataColumn
        Private dcP57_TotRP57c6N As DataColumn
        ''' <summary>
        ''' dcP56_TotRataSp50c256 is declared after its 56C variant, so these declarations do not
        ''' follow name order.
        ''' </summary>
        Private dcP56_TotRataSp50c256 As DataColumn
        Private dcPA7_MutuoAbPrinc As DataColumn
        ''' <summary>
        ''' These fields use a zero-padded tag, P08, while the earlier _Irpef fields use P8, so
        ''' searches must try both spellings.
        ''' </summary>
        Private dcP08_SpesaDetraibile As DataColumn
        Private dcP08_TotIntMutuiAgr As DataColumn
        ''' <summary>
        ''' The three Sys_ fields close the list.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the table under its fixed name. Unlike the copy constructor, it also runs
        ''' InitClass, so it is the only path here that goes through that setup.
        ''' </summary>
        Friend Sub New()
            ' VB requires MyBase.New to be the first statement of a constructor, so the table name
            ' reaches the base before any other property is set.
            MyBase.New("740_009")
            ' InitClass runs before NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and
            ' ProgramNs are assigned, so anything it reads from those properties still holds the
            ' values left by the base constructor.
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025" ' direttorio del database
            Me.YearForDbUnico = "2025" ' anno di riferimento per i database unici
            Me.Schema = ""
            ' The same literal is set in the other constructor, so tables built by either one
            ' share one update order.
            Me.OrdineAggiornamento = 0
            ' Matches the daltadex segment of the enclosing namespace Bridator.daltadex.Base.Serv_Persistenza.
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Only table.TableName is read; the columns, rows and constraints of the given table are
        ''' not copied here, and InitClass is not called. For example, a table named 740_009 yields
        ''' the same name as the parameterless constructor. If table is Nothing, reading TableName
        ''' throws NullReferenceException before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' These five assignments repeat the values in the parameterless constructor. A change
            ' made to one constructor without the other would make the two ways of building the
            ' table disagree on database, year, schema, order or namespace.
            Me.NomeDatabase = "BNSTUDIO-2025"    ' direttorio del database 
            Me.YearForDbUnico = "2025" ' anno di riferimento per i database unici
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
    End Class

End Class

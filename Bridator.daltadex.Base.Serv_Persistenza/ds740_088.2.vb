' Declares, inside the ds740_088 data set class, the nested _740_088DataTable type and its long
' run of private System.Data.DataColumn reference fields; no methods, constructors or initialisers
' appear here. Each field starts as Nothing and stays so until code inside _740_088DataTable
' assigns it, because a Private field is reachable only from within its own class. The table class
' derives from DataTableBase, implements IEnumerable and carries DebuggerStepThrough, so a
' debugger steps over its code rather than into it. Option Strict Off lets this file use late
' binding and implicit narrowing conversions, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field from here on holds a reference to a DataColumn object, not a cell value. A
        ''' row's value is reached through the DataRow indexer that takes a DataColumn, and that
        ''' indexer throws ArgumentException when the column does not belong to the row's table. A
        ''' field that is still Nothing is not a valid argument there either.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn

        ''' <summary>
        ''' The DatVar and OraVar pairing recurs many times below with suffixes such as Omn, Forn,
        ''' RERFRG, Ger, F24, Conv, Paghe, TraIva, TraColl, CasFisCU, ImpCaFi, AccRidPrev, ImpPDS
        ''' and Arch. Each half of a pair references its own column, so writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Private dcDatVar As Global.System.Data.DataColumn

        Private dcOraVar As Global.System.Data.DataColumn

        ''' <summary>
        ''' Visual Basic compares identifiers without regard to letter case. dcFlagEdit is distinct
        ''' from dcFLAG only because it has extra letters, and a new field spelled dcFlag would
        ''' clash with dcFLAG at compile time.
        ''' </summary>
        Private dcFlagEdit As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holding a DataColumn reference does not make that column a key. A column takes part in a
        ''' primary key only when it is placed in the owning DataTable's PrimaryKey array, and
        ''' Unique is False on a newly created DataColumn.
        ''' </summary>
        Private dcChiavePadre As Global.System.Data.DataColumn

        Private dcChiaveCustom As Global.System.Data.DataColumn

        Private dcPronSta As Global.System.Data.DataColumn

        ''' <summary>
        ''' A DataColumn keeps its own DataType. A column created without an explicit type is a
        ''' String column, so the field declaration says nothing about whether these columns hold
        ''' text, numbers, dates or flags.
        ''' </summary>
        Private dcForzatura As Global.System.Data.DataColumn

        Private dcPronScar As Global.System.Data.DataColumn

        Private dcGiaScar As Global.System.Data.DataColumn

        Private dcDatVarOmn As Global.System.Data.DataColumn

        Private dcOraVarOmn As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompIva and dcCompVO have no Rich or Old partner with the same suffix. They stand
        ''' apart from the lettered Comp series declared further down.
        ''' </summary>
        Private dcCompIva As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompVO and the later dcComp_VO differ only by an underscore and are two separate
        ''' fields. Each can reference its own DataColumn, so code that assigns or reads one leaves
        ''' the other untouched.
        ''' </summary>
        Private dcCompVO As Global.System.Data.DataColumn

        Private dcCalcISA As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCalcISA, dcISA and the later dcIndiceISA and dcMediaIndISA share ISA in their names
        ''' but are independent fields. None of them derives its value from another here.
        ''' </summary>
        Private dcISA As Global.System.Data.DataColumn

        Private dcDaCalcolare As Global.System.Data.DataColumn

        Private dcSituazPart As Global.System.Data.DataColumn

        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a triple, repeated just below with the Pre, Studi
        ''' and Red suffixes. Declaration order does not set a column's Ordinal: that comes from the
        ''' order columns are added to a table's Columns collection, and it is -1 while a column
        ''' belongs to no table.
        ''' </summary>
        Private dcVar_Data As Global.System.Data.DataColumn

        Private dcVar_Ora As Global.System.Data.DataColumn

        Private dcVar_SiglaOp As Global.System.Data.DataColumn

        Private dcVar_DataPre As Global.System.Data.DataColumn

        Private dcVar_OraPre As Global.System.Data.DataColumn

        Private dcVar_SiglaOpPre As Global.System.Data.DataColumn

        Private dcVar_Data_Studi As Global.System.Data.DataColumn

        Private dcVar_Ora_Studi As Global.System.Data.DataColumn

        Private dcVar_SiglaOp_Studi As Global.System.Data.DataColumn

        Private dcVar_Data_Red As Global.System.Data.DataColumn

        Private dcVar_Ora_Red As Global.System.Data.DataColumn

        Private dcVar_SiglaOp_Red As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Ctrl, _Sta and later Arch groups keep the same date, time and SiglaOp layout as the
        ''' Var_ triples, but they spell the date part as Dat, Data or DatVar. A prefix search
        ''' therefore needs to try all three spellings.
        ''' </summary>
        Private dcDatCtrl As Global.System.Data.DataColumn

        Private dcOraCtrl As Global.System.Data.DataColumn

        Private dcSiglaOpCtrl As Global.System.Data.DataColumn

        Private dcData_Sta As Global.System.Data.DataColumn

        Private dcOra_Sta As Global.System.Data.DataColumn

        Private dcSiglaOp_Sta As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatVarForn and dcOraVarForn have a second, separate pair further down with a Tmp
        ''' suffix. Renaming or retyping one pair does not carry over to the other.
        ''' </summary>
        Private dcDatVarForn As Global.System.Data.DataColumn

        Private dcOraVarForn As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcSiglaOp_Sca has no date or time field with the same suffix beside it, unlike the
        ''' SiglaOp fields in the triples above.
        ''' </summary>
        Private dcSiglaOp_Sca As Global.System.Data.DataColumn

        ''' <summary>
        ''' Var_DataContab, Var_DataImp and Var_DataSC each pair a date with a time but have no
        ''' SiglaOp partner, unlike the Var_Data, Var_Ora and Var_SiglaOp triples.
        ''' </summary>
        Private dcVar_DataContab As Global.System.Data.DataColumn

        Private dcVar_OraContab As Global.System.Data.DataColumn

        Private dcVar_DataImp As Global.System.Data.DataColumn

        Private dcVar_OraImp As Global.System.Data.DataColumn

        Private dcVar_DataSC As Global.System.Data.DataColumn

        Private dcVar_OraSC As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Rich fields start here and run in parallel with the Comp fields and the later Old_
        ''' fields. The three name sets are not a one-to-one mirror, so code that walks them side by
        ''' side must handle suffixes present in only some of them.
        ''' </summary>
        Private dcRichVers As Global.System.Data.DataColumn

        Private dcRichEre As Global.System.Data.DataColumn

        Private dcRichFam As Global.System.Data.DataColumn

        Private dcRichQuo As Global.System.Data.DataColumn

        Private dcRichAC As Global.System.Data.DataColumn

        ''' <summary>
        ''' The single-letter Rich fields use A to H, L to N, P to U, W and X, skipping I, J, K, O,
        ''' V, Y and Z. The Old_ series uses exactly the same letters, and the Comp series uses them
        ''' plus dcCompV.
        ''' </summary>
        Private dcRichA As Global.System.Data.DataColumn

        Private dcRichB As Global.System.Data.DataColumn

        Private dcRichC As Global.System.Data.DataColumn

        Private dcRichD As Global.System.Data.DataColumn

        Private dcRichE As Global.System.Data.DataColumn

        Private dcRichF As Global.System.Data.DataColumn

        Private dcRichG As Global.System.Data.DataColumn

        Private dcRichH As Global.System.Data.DataColumn

        Private dcRichL As Global.System.Data.DataColumn

        Private dcRichM As Global.System.Data.DataColumn

        Private dcRichN As Global.System.Data.DataColumn

        Private dcRichP As Global.System.Data.DataColumn

        Private dcRichQ As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcRichDI is declared between the Q and R letters rather than with the other two-letter
        ''' suffixes. Its position in the class affects neither its column nor any ordinal.
        ''' </summary>
        Private dcRichDI As Global.System.Data.DataColumn

        Private dcRichR As Global.System.Data.DataColumn

        Private dcRichS As Global.System.Data.DataColumn

        Private dcRichT As Global.System.Data.DataColumn

        Private dcRichU As Global.System.Data.DataColumn

        Private dcRichW As Global.System.Data.DataColumn

        Private dcRichX As Global.System.Data.DataColumn

        ''' <summary>
        ''' From Ivs onward the Rich fields carry multi-letter suffixes (Ivs, ConPro, FC, CE, TR,
        ''' Comp, LM, Acconti, VO, xMille, LC, NR, Del, DirCam). Most of these recur under Comp,
        ''' some under Old_, and Acconti and Del have no Old_ counterpart.
        ''' </summary>
        Private dcRichIvs As Global.System.Data.DataColumn

        Private dcRichConPro As Global.System.Data.DataColumn

        Private dcRichFC As Global.System.Data.DataColumn

        Private dcRichCE As Global.System.Data.DataColumn

        Private dcRichTR As Global.System.Data.DataColumn

        Private dcRichComp As Global.System.Data.DataColumn

        Private dcRichLM As Global.System.Data.DataColumn

        Private dcRichAcconti As Global.System.Data.DataColumn

        Private dcRichVO As Global.System.Data.DataColumn

        Private dcRichxMille As Global.System.Data.DataColumn

        Private dcRichLC As Global.System.Data.DataColumn

        Private dcRichNR As Global.System.Data.DataColumn

        ''' <summary>
        ''' RichDel and RichDirCam have Comp counterparts, while the Old_ series has DirCam but no
        ''' Del. A loop driven by one series' suffix list would find no Old_ field for Del.
        ''' </summary>
        Private dcRichDel As Global.System.Data.DataColumn

        Private dcRichDirCam As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Comp fields begin with Vers and four Fam variants (FamLM, FamF, FamG, FamD). None of
        ''' the four has a Rich or Old_ field with the same suffix.
        ''' </summary>
        Private dcCompVers As Global.System.Data.DataColumn

        Private dcCompFamLM As Global.System.Data.DataColumn

        Private dcCompFamF As Global.System.Data.DataColumn

        Private dcCompFamG As Global.System.Data.DataColumn

        Private dcCompFamD As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompV is the only single-letter Comp field without a Rich or Old_ partner. It does
        ''' have a CompV_F partner in the _F set below.
        ''' </summary>
        Private dcCompV As Global.System.Data.DataColumn

        Private dcCompEre As Global.System.Data.DataColumn

        Private dcCompFam As Global.System.Data.DataColumn

        Private dcCompQuo As Global.System.Data.DataColumn

        Private dcCompAC As Global.System.Data.DataColumn

        Private dcCompA As Global.System.Data.DataColumn

        Private dcCompB As Global.System.Data.DataColumn

        Private dcCompC As Global.System.Data.DataColumn

        Private dcCompD As Global.System.Data.DataColumn

        Private dcCompE As Global.System.Data.DataColumn

        Private dcCompF As Global.System.Data.DataColumn

        Private dcCompG As Global.System.Data.DataColumn

        Private dcCompH As Global.System.Data.DataColumn

        Private dcCompL As Global.System.Data.DataColumn

        Private dcCompM As Global.System.Data.DataColumn

        Private dcCompN As Global.System.Data.DataColumn

        Private dcCompP As Global.System.Data.DataColumn

        Private dcCompQ As Global.System.Data.DataColumn

        Private dcCompR As Global.System.Data.DataColumn

        Private dcCompS As Global.System.Data.DataColumn

        Private dcCompT As Global.System.Data.DataColumn

        Private dcCompU As Global.System.Data.DataColumn

        Private dcCompW As Global.System.Data.DataColumn

        Private dcCompX As Global.System.Data.DataColumn

        Private dcCompIvs As Global.System.Data.DataColumn

        Private dcCompConPro As Global.System.Data.DataColumn

        Private dcCompFC As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompCR has a CompCR_F partner, but there is neither a RichCR nor an Old_CR field.
        ''' </summary>
        Private dcCompCR As Global.System.Data.DataColumn

        Private dcCompDI As Global.System.Data.DataColumn

        Private dcCompCE As Global.System.Data.DataColumn

        Private dcCompTR As Global.System.Data.DataColumn

        Private dcCompComp As Global.System.Data.DataColumn

        Private dcCompLM As Global.System.Data.DataColumn

        Private dcCompAcconti As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompAutocerti has an Old_Autocerti partner but no Rich counterpart. Autocerti also
        ''' appears as the suffix of two Las fields, which are independent columns.
        ''' </summary>
        Private dcCompAutocerti As Global.System.Data.DataColumn

        Private dcComp_VO As Global.System.Data.DataColumn

        Private dcCompxMille As Global.System.Data.DataColumn

        Private dcCompLC As Global.System.Data.DataColumn

        Private dcCompNR As Global.System.Data.DataColumn

        Private dcCompDel As Global.System.Data.DataColumn

        Private dcCompDirCam As Global.System.Data.DataColumn

        ''' <summary>
        ''' The _F suffixed Comp fields form a further parallel set. CompCP_F is among them although
        ''' no plain dcCompCP field is declared here, so a mapping from each Comp field to its _F
        ''' partner has an entry with no plain base.
        ''' </summary>
        Private dcCompA_F As Global.System.Data.DataColumn

        Private dcCompB_F As Global.System.Data.DataColumn

        Private dcCompC_F As Global.System.Data.DataColumn

        Private dcCompCR_F As Global.System.Data.DataColumn

        Private dcCompD_F As Global.System.Data.DataColumn

        Private dcCompE_F As Global.System.Data.DataColumn

        Private dcCompF_F As Global.System.Data.DataColumn

        Private dcCompFC_F As Global.System.Data.DataColumn

        Private dcCompCP_F As Global.System.Data.DataColumn

        Private dcCompFam_F As Global.System.Data.DataColumn

        Private dcCompG_F As Global.System.Data.DataColumn

        Private dcCompH_F As Global.System.Data.DataColumn

        Private dcCompL_F As Global.System.Data.DataColumn

        Private dcCompLC_F As Global.System.Data.DataColumn

        Private dcCompM_F As Global.System.Data.DataColumn

        Private dcCompN_F As Global.System.Data.DataColumn

        Private dcCompNR_F As Global.System.Data.DataColumn

        Private dcCompP_F As Global.System.Data.DataColumn

        Private dcCompQ_F As Global.System.Data.DataColumn

        Private dcCompR_F As Global.System.Data.DataColumn

        Private dcCompS_F As Global.System.Data.DataColumn

        Private dcCompT_F As Global.System.Data.DataColumn

        Private dcCompU_F As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompV_F is the _F partner of dcCompV, the one single-letter Comp field outside the
        ''' Rich and Old_ letter sets.
        ''' </summary>
        Private dcCompV_F As Global.System.Data.DataColumn

        Private dcCompW_F As Global.System.Data.DataColumn

        Private dcCompX_F As Global.System.Data.DataColumn

        Private dcCompCE_F As Global.System.Data.DataColumn

        Private dcCompTR_F As Global.System.Data.DataColumn

        Private dcCompLM_F As Global.System.Data.DataColumn

        Private dcCompDI_F As Global.System.Data.DataColumn

        Private dcNumIntSTS As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcTipoStampa and dcDisplaySt are plain references like the rest; any display or print
        ''' behaviour comes from code that reads the columns, not from these fields.
        ''' </summary>
        Private dcTipoStampa As Global.System.Data.DataColumn

        Private dcDisplaySt As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcM740Impegno and the later dcM740Impegno5_8 are separate identifiers, so assigning one
        ''' field never affects the other.
        ''' </summary>
        Private dcM740Impegno As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Num fields start here. Their shared prefix does not make their columns numeric: the
        ''' DataType lives on each DataColumn, and changing it once the table holds data throws
        ''' ArgumentException.
        ''' </summary>
        Private dcNumBase As Global.System.Data.DataColumn

        Private dcNumTer As Global.System.Data.DataColumn

        Private dcNumFab As Global.System.Data.DataColumn

        Private dcNumC As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumeroRighiC4 spells the prefix as Numero rather than Num, and the NumRighi fields
        ''' further down use yet another form. A search for the Num prefix followed by a letter will
        ''' miss it.
        ''' </summary>
        Private dcNumeroRighiC4 As Global.System.Data.DataColumn

        Private dcNumFam As Global.System.Data.DataColumn

        Private dcNumP As Global.System.Data.DataColumn

        Private dcNumV As Global.System.Data.DataColumn

        Private dcNumCR As Global.System.Data.DataColumn

        Private dcNumDI As Global.System.Data.DataColumn

        Private dcNumCR_IV_Ab As Global.System.Data.DataColumn

        Private dcNumCR_IV_Altri As Global.System.Data.DataColumn

        Private dcNumCR_V As Global.System.Data.DataColumn

        Private dcNumCR_XII As Global.System.Data.DataColumn

        Private dcNumD As Global.System.Data.DataColumn

        Private dcNumE As Global.System.Data.DataColumn

        Private dcNumF As Global.System.Data.DataColumn

        Private dcNumG As Global.System.Data.DataColumn

        Private dcNumH As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Sez suffixes use Roman numerals (I, II, III, IIIA, IIIB, IIIC, IV, IX) and sometimes
        ''' a further letter or number. These are literal parts of the identifier, so NumHSezI and
        ''' NumHSezII are as unrelated to the compiler as any two other names.
        ''' </summary>
        Private dcNumHSezI As Global.System.Data.DataColumn

        Private dcNumHSezII As Global.System.Data.DataColumn

        Private dcNumL As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumL fields with numeric suffixes are not contiguous: 1, 2, 4, 10, 14, 15, 16, 25,
        ''' 26 and 27. A loop that built names from a counter running 1 to 27 would match only ten
        ''' of its twenty-seven values.
        ''' </summary>
        Private dcNumL1 As Global.System.Data.DataColumn

        Private dcNumL2 As Global.System.Data.DataColumn

        Private dcNumL4 As Global.System.Data.DataColumn

        Private dcNumL10 As Global.System.Data.DataColumn

        Private dcNumL14 As Global.System.Data.DataColumn

        Private dcNumL15 As Global.System.Data.DataColumn

        Private dcNumL16 As Global.System.Data.DataColumn

        Private dcNumL25 As Global.System.Data.DataColumn

        Private dcNumL26 As Global.System.Data.DataColumn

        Private dcNumL27 As Global.System.Data.DataColumn

        Private dcNumM As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumMSez_ family is declared in two places: RM33, RM61, IIIB, RM81 and RM82 here, and
        ''' RM1 to RM91 plus RM_Altri further down. Both runs must be checked when the family
        ''' changes.
        ''' </summary>
        Private dcNumMSez_RM33 As Global.System.Data.DataColumn

        Private dcNumMSez_RM61 As Global.System.Data.DataColumn

        Private dcNumMSez_IIIB As Global.System.Data.DataColumn

        Private dcNumMSez_RM81 As Global.System.Data.DataColumn

        Private dcNumMSez_RM82 As Global.System.Data.DataColumn

        Private dcNumQ As Global.System.Data.DataColumn

        Private dcNumQSezIII As Global.System.Data.DataColumn

        Private dcNumR As Global.System.Data.DataColumn

        Private dcNumS As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumS_ fields combine a letter (D, E, F, G, H, LM) with qualifiers such as Perd, Qua,
        ''' Agr, RS, CFC and, further down, ZES. Not every letter has every qualifier: Qua, for
        ''' example, exists for E, F, G and LM but not for D or H.
        ''' </summary>
        Private dcNumS_D As Global.System.Data.DataColumn

        Private dcNumS_E As Global.System.Data.DataColumn

        Private dcNumS_F As Global.System.Data.DataColumn

        Private dcNumS_G As Global.System.Data.DataColumn

        Private dcNumS_H As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumS_F_RS23, dcNumS_G_RS22 and dcNumS_H_RS23 do not share one number. Code that
        ''' assumes a common RS suffix across letters would miss dcNumS_G_RS22.
        ''' </summary>
        Private dcNumS_F_RS23 As Global.System.Data.DataColumn

        Private dcNumS_G_RS22 As Global.System.Data.DataColumn

        Private dcNumS_H_RS23 As Global.System.Data.DataColumn

        Private dcNumS_LM_RS23 As Global.System.Data.DataColumn

        Private dcNumS_LM As Global.System.Data.DataColumn

        Private dcNumS_LM_ObbInfo As Global.System.Data.DataColumn

        Private dcNumS_D_Perd As Global.System.Data.DataColumn

        Private dcNumS_E_Perd As Global.System.Data.DataColumn

        Private dcNumS_F_Perd As Global.System.Data.DataColumn

        Private dcNumS_G_Perd As Global.System.Data.DataColumn

        Private dcNumS_H_Perd As Global.System.Data.DataColumn

        Private dcNumS_LM_Perd As Global.System.Data.DataColumn

        Private dcNumS_E_Qua As Global.System.Data.DataColumn

        Private dcNumS_F_Qua As Global.System.Data.DataColumn

        Private dcNumS_G_Qua As Global.System.Data.DataColumn

        Private dcNumS_LM_Qua As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumS_F_Tras and dcNumS_G_Trasp differ in spelling as well as letter. Building one name
        ''' from the other by swapping F and G produces a name with no field.
        ''' </summary>
        Private dcNumS_F_Tras As Global.System.Data.DataColumn

        Private dcNumS_G_Trasp As Global.System.Data.DataColumn

        Private dcNumS_D_Agr As Global.System.Data.DataColumn

        Private dcNumS_F_Agr As Global.System.Data.DataColumn

        Private dcNumS_G_Agr As Global.System.Data.DataColumn

        Private dcNumS_LM_Agr As Global.System.Data.DataColumn

        Private dcNumS_ImpAgr As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumS_Righi fields take mixed suffixes (S33, S37, S280, S401, S402, RAI, ObbInfo),
        ''' and more are declared further down (S490, PatentBox, S147, S37c20, S494). The list is
        ''' neither numeric nor alphabetical.
        ''' </summary>
        Private dcNumS_RighiS33 As Global.System.Data.DataColumn

        Private dcNumS_RighiS37 As Global.System.Data.DataColumn

        Private dcNumS_RighiS280 As Global.System.Data.DataColumn

        Private dcNumS_RighiS401 As Global.System.Data.DataColumn

        Private dcNumS_RighiS402 As Global.System.Data.DataColumn

        Private dcNumS_RighiRAI As Global.System.Data.DataColumn

        Private dcNumS_RighiObbInfo As Global.System.Data.DataColumn

        Private dcNumS_E_RS As Global.System.Data.DataColumn

        Private dcNumS_F_RS As Global.System.Data.DataColumn

        Private dcNumS_G_RS As Global.System.Data.DataColumn

        Private dcNumS_F_CFC As Global.System.Data.DataColumn

        Private dcNumS_G_CFC As Global.System.Data.DataColumn

        Private dcNumS_LM_CFC As Global.System.Data.DataColumn

        Private dcNumT As Global.System.Data.DataColumn

        Private dcNumTSezIII As Global.System.Data.DataColumn

        Private dcNumU As Global.System.Data.DataColumn

        Private dcNumUSezI As Global.System.Data.DataColumn

        Private dcNumUSezIIIA As Global.System.Data.DataColumn

        Private dcNumUSezIIIB As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumUSezIIIC_3, _4 and _5 split one section into three numbered columns. There is no _1
        ''' or _2 variant.
        ''' </summary>
        Private dcNumUSezIIIC_3 As Global.System.Data.DataColumn

        Private dcNumUSezIIIC_4 As Global.System.Data.DataColumn

        Private dcNumUSezIIIC_5 As Global.System.Data.DataColumn

        Private dcNumW As Global.System.Data.DataColumn

        Private dcNumAC As Global.System.Data.DataColumn

        Private dcNumFC As Global.System.Data.DataColumn

        Private dcNumCE As Global.System.Data.DataColumn

        ''' <summary>
        ''' The CE section fields pair Sez numbers with letter suffixes (SezI, SezI_B, SezII,
        ''' SezII_B, SezII_C). SezI has no _C variant.
        ''' </summary>
        Private dcNumCESezI As Global.System.Data.DataColumn

        Private dcNumCESezI_B As Global.System.Data.DataColumn

        Private dcNumCESezII As Global.System.Data.DataColumn

        Private dcNumCESezII_B As Global.System.Data.DataColumn

        Private dcNumCESezII_C As Global.System.Data.DataColumn

        Private dcNumTR As Global.System.Data.DataColumn

        Private dcNumLM As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumMod fields (Fam, P, LC, NR and, further down, NRSezIII and ErrCont) are separate
        ''' from the plain Num fields with the same letters, such as dcNumFam and dcNumP.
        ''' </summary>
        Private dcNumModFam As Global.System.Data.DataColumn

        Private dcNumModP As Global.System.Data.DataColumn

        Private dcNumModLC As Global.System.Data.DataColumn

        Private dcNumModNR As Global.System.Data.DataColumn

        Private dcNumCP As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumIns_ family starts here and continues with the RR_, RW, TR and RP suffixes and,
        ''' near the end, RC16, RC17, RP90 and RR_sezIII. Its members are spread through the list
        ''' rather than kept together.
        ''' </summary>
        Private dcNumIns_Fam As Global.System.Data.DataColumn

        Private dcNumIns_Ter As Global.System.Data.DataColumn

        Private dcNumIns_Fab As Global.System.Data.DataColumn

        Private dcNumRighiRACont As Global.System.Data.DataColumn

        Private dcNumRighiRBCont As Global.System.Data.DataColumn

        Private dcNumIns_Part As Global.System.Data.DataColumn

        Private dcNumIns_PartII As Global.System.Data.DataColumn

        Private dcNumIns_RR_Art As Global.System.Data.DataColumn

        Private dcNumIns_RR_Prof As Global.System.Data.DataColumn

        Private dcNumIns_RW As Global.System.Data.DataColumn

        Private dcNumIns_TR2 As Global.System.Data.DataColumn

        Private dcNumIns_TR5 As Global.System.Data.DataColumn

        Private dcNumIns_TR6 As Global.System.Data.DataColumn

        Private dcNumIns_TR11 As Global.System.Data.DataColumn

        Private dcNumX As Global.System.Data.DataColumn

        Private dcNumIVSCollab As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumRighiCSezI and dcNumRighiCSezII sit apart in the list, with other fields between
        ''' them. Both still belong to _740_088DataTable and behave the same.
        ''' </summary>
        Private dcNumRighiCSezI As Global.System.Data.DataColumn

        Private dcNumMSez_RM1 As Global.System.Data.DataColumn

        Private dcNumMSez_RM2 As Global.System.Data.DataColumn

        Private dcNumMSez_RM3 As Global.System.Data.DataColumn

        Private dcNumMSez_RM4 As Global.System.Data.DataColumn

        Private dcNumMSez_RM5 As Global.System.Data.DataColumn

        Private dcNumMSez_RM7 As Global.System.Data.DataColumn

        Private dcNumMSez_RM31 As Global.System.Data.DataColumn

        Private dcNumMSez_RM32 As Global.System.Data.DataColumn

        Private dcNumMSez_RM91 As Global.System.Data.DataColumn

        Private dcNumMSez_RM_Altri As Global.System.Data.DataColumn

        Private dcNumRighiLSezIIA As Global.System.Data.DataColumn

        Private dcNumRighiLSezIIB As Global.System.Data.DataColumn

        Private dcNumRighiLSezIII_IV As Global.System.Data.DataColumn

        Private dcNumRighiXSezII As Global.System.Data.DataColumn

        Private dcNumRighiXSezIV As Global.System.Data.DataColumn

        Private dcNumRighiCSezII As Global.System.Data.DataColumn

        Private dcNumModNRSezIII As Global.System.Data.DataColumn

        ''' <summary>
        ''' The NumIns_RP suffixes run 4, 6, 14, 22, 26, 32, 34, 56, 56C, 57, 59, 71, 72, 80, 83,
        ''' with the Oneri fields placed between them and RP90 declared much later. 56C is a
        ''' separate field from 56, not a variant of it.
        ''' </summary>
        Private dcNumIns_RP4 As Global.System.Data.DataColumn

        Private dcNumIns_RP6 As Global.System.Data.DataColumn

        Private dcNumIns_Oneri As Global.System.Data.DataColumn

        Private dcNumIns_RP14 As Global.System.Data.DataColumn

        Private dcNumIns_RP22 As Global.System.Data.DataColumn

        Private dcNumIns_RP26 As Global.System.Data.DataColumn

        Private dcNumIns_RP32 As Global.System.Data.DataColumn

        Private dcNumIns_RP34 As Global.System.Data.DataColumn

        Private dcNumIns_Oneri_III As Global.System.Data.DataColumn

        Private dcNumIns_Oneri_IIIB As Global.System.Data.DataColumn

        Private dcNumIns_RP56 As Global.System.Data.DataColumn

        Private dcNumIns_RP56C As Global.System.Data.DataColumn

        Private dcNumIns_RP57 As Global.System.Data.DataColumn

        Private dcNumIns_RP59 As Global.System.Data.DataColumn

        Private dcNumIns_Oneri_IV As Global.System.Data.DataColumn

        Private dcNumIns_RP71 As Global.System.Data.DataColumn

        Private dcNumIns_RP72 As Global.System.Data.DataColumn

        Private dcNumIns_RP80 As Global.System.Data.DataColumn

        Private dcNumIns_RP83 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumCP_RE, _RF, _RG and _RH are four distinct columns alongside dcNumCP. A change to
        ''' dcNumCP does not reach them.
        ''' </summary>
        Private dcNumCP_RE As Global.System.Data.DataColumn

        Private dcNumCP_RF As Global.System.Data.DataColumn

        Private dcNumCP_RG As Global.System.Data.DataColumn

        Private dcNumCP_RH As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Las fields begin here and continue near the end with Delega, Rifiuto and their Succ
        ''' variants. Every one is an independent column reference.
        ''' </summary>
        Private dcLasBase As Global.System.Data.DataColumn

        Private dcLasAFam As Global.System.Data.DataColumn

        Private dcLasB As Global.System.Data.DataColumn

        Private dcLasN As Global.System.Data.DataColumn

        Private dcLasDI As Global.System.Data.DataColumn

        Private dcLasP As Global.System.Data.DataColumn

        Private dcLasCCR As Global.System.Data.DataColumn

        Private dcLasX As Global.System.Data.DataColumn

        Private dcLasD As Global.System.Data.DataColumn

        Private dcLasE As Global.System.Data.DataColumn

        Private dcLasF As Global.System.Data.DataColumn

        Private dcLasFC As Global.System.Data.DataColumn

        Private dcLasG As Global.System.Data.DataColumn

        Private dcLasH As Global.System.Data.DataColumn

        Private dcLasL As Global.System.Data.DataColumn

        Private dcLasM As Global.System.Data.DataColumn

        Private dcLasQ As Global.System.Data.DataColumn

        Private dcLasR As Global.System.Data.DataColumn

        Private dcLasS As Global.System.Data.DataColumn

        Private dcLasT As Global.System.Data.DataColumn

        Private dcLasU As Global.System.Data.DataColumn

        Private dcLasW As Global.System.Data.DataColumn

        Private dcLasAC As Global.System.Data.DataColumn

        Private dcLasCE As Global.System.Data.DataColumn

        Private dcLasTR As Global.System.Data.DataColumn

        Private dcLasLM As Global.System.Data.DataColumn

        Private dcLasNR As Global.System.Data.DataColumn

        Private dcLasVO As Global.System.Data.DataColumn

        Private dcLasPerd As Global.System.Data.DataColumn

        Private dcLasUtiLM As Global.System.Data.DataColumn

        Private dcLasRiep As Global.System.Data.DataColumn

        Private dcLasAutocerti As Global.System.Data.DataColumn

        Private dcLasAutocertiFamil As Global.System.Data.DataColumn

        Private dcLasContrIVS As Global.System.Data.DataColumn

        Private dcLasStaUni As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcLas_2_5_8 uses underscores between the digits, while dcStatoArch258 and
        ''' dcStatoArchImp258 further down run the digits together. A text search for one form will
        ''' not find the other.
        ''' </summary>
        Private dcLas_2_5_8 As Global.System.Data.DataColumn

        Private dcLasRiepSint As Global.System.Data.DataColumn

        Private dcLasProConv As Global.System.Data.DataColumn

        Private dcLasDettFabb As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcInvioAvviso and dcRicezAvviso form a pair, and dcInvioComTel and dcRicezComTel further
        ''' down form another. The four are separate columns.
        ''' </summary>
        Private dcInvioAvviso As Global.System.Data.DataColumn

        Private dcRicezAvviso As Global.System.Data.DataColumn

        Private dcVistoConf As Global.System.Data.DataColumn

        Private dcCerTrib As Global.System.Data.DataColumn

        Private dcScritContab As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatPresenta, dcDatPresenta2 and dcDatPresDich are three different fields. A value
        ''' placed in one row column is not reflected in the others.
        ''' </summary>
        Private dcDatPresenta As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumProtTel1 and dcNumProtTel2 have counterparts dcNumProtTel1_2 and dcNumProtTel2_2
        ''' further down. The trailing _2 is part of the name, matching the 2 suffix on dcTipoPres2,
        ''' dcGiaScar2 and dcDatPresenta2.
        ''' </summary>
        Private dcNumProtTel1 As Global.System.Data.DataColumn

        Private dcNumProtTel2 As Global.System.Data.DataColumn

        Private dcTipoPres As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDicErr, dcDicErrRedditi and dcDicErrStudi are separate columns. Because AllowDBNull is
        ''' True on a new DataColumn, a row may hold DBNull.Value in any of them.
        ''' </summary>
        Private dcDicErr As Global.System.Data.DataColumn

        Private dcAnnotazioni As Global.System.Data.DataColumn

        Private dcCalcCompRedditi As Global.System.Data.DataColumn

        Private dcCompRedditi As Global.System.Data.DataColumn

        Private dcStRicevuta As Global.System.Data.DataColumn

        Private dcMessaggi As Global.System.Data.DataColumn

        ''' <summary>
        ''' Under Option Strict Off, converting DBNull.Value read through one of these columns with
        ''' CStr, CInt or CBool throws InvalidCastException. Code reading such columns can check
        ''' DataRow.IsNull with the column reference first.
        ''' </summary>
        Private dcEseguiMes As Global.System.Data.DataColumn

        Private dcGestF24 As Global.System.Data.DataColumn

        Private dcDicErrRedditi As Global.System.Data.DataColumn

        Private dcDicErrStudi As Global.System.Data.DataColumn

        Private dcDatVarRERFRG As Global.System.Data.DataColumn

        Private dcOraVarRERFRG As Global.System.Data.DataColumn

        Private dcDatVarGer As Global.System.Data.DataColumn

        Private dcOraVarGer As Global.System.Data.DataColumn

        Private dcRicalcola740 As Global.System.Data.DataColumn

        Private dcCalcolo_Inte As Global.System.Data.DataColumn

        Private dcBlackOut As Global.System.Data.DataColumn

        Private dcForzaturaIrap_Int As Global.System.Data.DataColumn

        Private dcNoPresDich As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcSceltaAnomalie8, dcSceltaAnomalie5 and dcSceltaAnomalie2 further down differ only by
        ''' their digit, and each is its own column.
        ''' </summary>
        Private dcSceltaAnomalie8 As Global.System.Data.DataColumn

        Private dcSceltaStato As Global.System.Data.DataColumn

        ''' <summary>
        ''' Of this run, only dcStatoTel, dcCattolicaTel, dcAvventisteTel, dcAssembleeTel and
        ''' dcValdeseTel carry the Tel suffix; the fields after them do not. Matching on Tel
        ''' therefore covers only part of the run.
        ''' </summary>
        Private dcStatoTel As Global.System.Data.DataColumn

        Private dcCattolicaTel As Global.System.Data.DataColumn

        Private dcAvventisteTel As Global.System.Data.DataColumn

        Private dcAssembleeTel As Global.System.Data.DataColumn

        Private dcValdeseTel As Global.System.Data.DataColumn

        Private dcEvangelica As Global.System.Data.DataColumn

        Private dcEbraica As Global.System.Data.DataColumn

        Private dcOrtodossa As Global.System.Data.DataColumn

        Private dcApostolica As Global.System.Data.DataColumn

        Private dcIstitutoBuddhista As Global.System.Data.DataColumn

        Private dcEvangelicaBattista As Global.System.Data.DataColumn

        Private dcBuddhista As Global.System.Data.DataColumn

        Private dcInduista As Global.System.Data.DataColumn

        Private dcInghilterra As Global.System.Data.DataColumn

        Private dcSceltaAnomalie5 As Global.System.Data.DataColumn

        Private dcSostVol5 As Global.System.Data.DataColumn

        Private dcRicScienti5 As Global.System.Data.DataColumn

        Private dcRicSani5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcsostAttBeni starts its suffix in lower case while its neighbours use upper case. Since
        ''' identifiers ignore case, a new field named dcSostAttBeni would collide with it.
        ''' </summary>
        Private dcsostAttBeni As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcIndicazioneCF and, further down, dcAreeProtetteCF end in CF, while the CodFis fields
        ''' put the prefix first. Code collecting these columns by name needs both patterns.
        ''' </summary>
        Private dcIndicazioneCF As Global.System.Data.DataColumn

        Private dcSostSport5 As Global.System.Data.DataColumn

        Private dcAttComune5 As Global.System.Data.DataColumn

        Private dcAreeProtette As Global.System.Data.DataColumn

        Private dcM740Impegno5_8 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The ChkLst fields here come in triples ending in Yes, No and UnNec for each item, from
        ''' Lett through AbLas. Each member of a triple is its own column, so nothing shown keeps
        ''' the three consistent with one another.
        ''' </summary>
        Private dcChkLst_LettYes As Global.System.Data.DataColumn

        Private dcChkLst_LettNo As Global.System.Data.DataColumn

        Private dcChkLst_LettUnNec As Global.System.Data.DataColumn

        Private dcChkLst_DocYes As Global.System.Data.DataColumn

        Private dcChkLst_DocNo As Global.System.Data.DataColumn

        Private dcChkLst_DocUnNec As Global.System.Data.DataColumn

        Private dcChkLst_ConvYes As Global.System.Data.DataColumn

        Private dcChkLst_ConvNo As Global.System.Data.DataColumn

        Private dcChkLst_ConvUnNec As Global.System.Data.DataColumn

        Private dcChkLst_AnagYes As Global.System.Data.DataColumn

        Private dcChkLst_AnagNo As Global.System.Data.DataColumn

        Private dcChkLst_AnagUnNec As Global.System.Data.DataColumn

        Private dcChkLst_RappYes As Global.System.Data.DataColumn

        Private dcChkLst_RappNo As Global.System.Data.DataColumn

        Private dcChkLst_RappUnNec As Global.System.Data.DataColumn

        Private dcChkLst_ImpFamYes As Global.System.Data.DataColumn

        Private dcChkLst_ImpFamNo As Global.System.Data.DataColumn

        Private dcChkLst_ImpFamUnNec As Global.System.Data.DataColumn

        Private dcChkLst_AzConYes As Global.System.Data.DataColumn

        Private dcChkLst_AzConNo As Global.System.Data.DataColumn

        Private dcChkLst_AzConUnNec As Global.System.Data.DataColumn

        Private dcChkLst_PartYes As Global.System.Data.DataColumn

        Private dcChkLst_PartNo As Global.System.Data.DataColumn

        Private dcChkLst_PartUnNec As Global.System.Data.DataColumn

        Private dcChkLst_TraDaF24Yes As Global.System.Data.DataColumn

        Private dcChkLst_TraDaF24No As Global.System.Data.DataColumn

        Private dcChkLst_TraDaF24UnNec As Global.System.Data.DataColumn

        Private dcChkLst_GetImmoYes As Global.System.Data.DataColumn

        Private dcChkLst_GetImmoNo As Global.System.Data.DataColumn

        Private dcChkLst_GetImmoUnNec As Global.System.Data.DataColumn

        Private dcChkLst_Tra760Yes As Global.System.Data.DataColumn

        Private dcChkLst_Tra760No As Global.System.Data.DataColumn

        Private dcChkLst_Tra760UnNec As Global.System.Data.DataColumn

        Private dcChkLst_TraImpYes As Global.System.Data.DataColumn

        Private dcChkLst_TraImpNo As Global.System.Data.DataColumn

        Private dcChkLst_TraImpUnNec As Global.System.Data.DataColumn

        Private dcChkLst_TraContYes As Global.System.Data.DataColumn

        Private dcChkLst_TraContNo As Global.System.Data.DataColumn

        Private dcChkLst_TraContUnNec As Global.System.Data.DataColumn

        Private dcChkLst_PagheYes As Global.System.Data.DataColumn

        Private dcChkLst_PagheNo As Global.System.Data.DataColumn

        Private dcChkLst_PagheUnNec As Global.System.Data.DataColumn

        Private dcChkLst_PercDetrYes As Global.System.Data.DataColumn

        Private dcChkLst_PercDetrNo As Global.System.Data.DataColumn

        Private dcChkLst_PercDetrUnNec As Global.System.Data.DataColumn

        Private dcChkLst_MinimiYes As Global.System.Data.DataColumn

        Private dcChkLst_MinimiNo As Global.System.Data.DataColumn

        Private dcChkLst_MinimiUnNec As Global.System.Data.DataColumn

        Private dcChkLst_ISAYes As Global.System.Data.DataColumn

        Private dcChkLst_ISANo As Global.System.Data.DataColumn

        Private dcChkLst_ISAUnNec As Global.System.Data.DataColumn

        Private dcChkLst_Scelta85Yes As Global.System.Data.DataColumn

        Private dcChkLst_Scelta85No As Global.System.Data.DataColumn

        Private dcChkLst_Scelta85UnNec As Global.System.Data.DataColumn

        Private dcChkLst_AnomYes As Global.System.Data.DataColumn

        Private dcChkLst_AnomNo As Global.System.Data.DataColumn

        Private dcChkLst_AnomUnNec As Global.System.Data.DataColumn

        Private dcChkLst_CompYes As Global.System.Data.DataColumn

        Private dcChkLst_CompNo As Global.System.Data.DataColumn

        Private dcChkLst_CompUnNec As Global.System.Data.DataColumn

        Private dcChkLst_TraInF24Yes As Global.System.Data.DataColumn

        Private dcChkLst_TraInF24No As Global.System.Data.DataColumn

        Private dcChkLst_TraInF24UnNec As Global.System.Data.DataColumn

        Private dcChkLst_QuaVerYes As Global.System.Data.DataColumn

        Private dcChkLst_QuaVerNo As Global.System.Data.DataColumn

        Private dcChkLst_QuaVerUnNec As Global.System.Data.DataColumn

        Private dcChkLst_LettSalYes As Global.System.Data.DataColumn

        Private dcChkLst_LettSalNo As Global.System.Data.DataColumn

        Private dcChkLst_LettSalUnNec As Global.System.Data.DataColumn

        Private dcChkLst_LettAccYes As Global.System.Data.DataColumn

        Private dcChkLst_LettAccNo As Global.System.Data.DataColumn

        Private dcChkLst_LettAccUnNec As Global.System.Data.DataColumn

        Private dcChkLst_ImpTelYes As Global.System.Data.DataColumn

        Private dcChkLst_ImpTelNo As Global.System.Data.DataColumn

        Private dcChkLst_ImpTelUnNec As Global.System.Data.DataColumn

        Private dcChkLst_AbLasYes As Global.System.Data.DataColumn

        Private dcChkLst_AbLasNo As Global.System.Data.DataColumn

        Private dcChkLst_AbLasUnNec As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatVarFornTmp and dcOraVarFornTmp sit inside the ChkLst block without the ChkLst
        ''' prefix. A prefix scan over the block will skip them.
        ''' </summary>
        Private dcDatVarFornTmp As Global.System.Data.DataColumn

        Private dcOraVarFornTmp As Global.System.Data.DataColumn

        Private dcChkLst_FornTempYes As Global.System.Data.DataColumn

        Private dcChkLst_FornTempNo As Global.System.Data.DataColumn

        Private dcChkLst_FornTempUnNec As Global.System.Data.DataColumn

        Private dcChkLst_FornYes As Global.System.Data.DataColumn

        Private dcChkLst_FornNo As Global.System.Data.DataColumn

        Private dcChkLst_FornUnNec As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Altro01 to Altro10 groups have four fields each (Cod, Dex, Yes, No) and no UnNec
        ''' member, unlike the triples around them. The two-digit numbering makes 01 to 10 sort in
        ''' order as text.
        ''' </summary>
        Private dcChkLst_Altro01Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro01Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro01Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro01No As Global.System.Data.DataColumn

        Private dcChkLst_Altro02Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro02Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro02Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro02No As Global.System.Data.DataColumn

        Private dcChkLst_Altro03Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro03Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro03Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro03No As Global.System.Data.DataColumn

        Private dcChkLst_Altro04Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro04Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro04Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro04No As Global.System.Data.DataColumn

        Private dcChkLst_Altro05Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro05Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro05Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro05No As Global.System.Data.DataColumn

        Private dcChkLst_Altro06Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro06Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro06Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro06No As Global.System.Data.DataColumn

        Private dcChkLst_Altro07Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro07Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro07Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro07No As Global.System.Data.DataColumn

        Private dcChkLst_Altro08Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro08Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro08Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro08No As Global.System.Data.DataColumn

        Private dcChkLst_Altro09Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro09Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro09Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro09No As Global.System.Data.DataColumn

        Private dcChkLst_Altro10Cod As Global.System.Data.DataColumn

        Private dcChkLst_Altro10Dex As Global.System.Data.DataColumn

        Private dcChkLst_Altro10Yes As Global.System.Data.DataColumn

        Private dcChkLst_Altro10No As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Tra750, ITDel, ImpDel, FirDel, FirRif, StaDel, StaRif, PosRif and Del checklist
        ''' items return to the Yes, No and UnNec triple layout.
        ''' </summary>
        Private dcChkLst_Tra750Yes As Global.System.Data.DataColumn

        Private dcChkLst_Tra750No As Global.System.Data.DataColumn

        Private dcChkLst_Tra750UnNec As Global.System.Data.DataColumn

        Private dcChkLst_ITDelYes As Global.System.Data.DataColumn

        Private dcChkLst_ITDelNo As Global.System.Data.DataColumn

        Private dcChkLst_ITDelUnNec As Global.System.Data.DataColumn

        Private dcChkLst_ImpDelYes As Global.System.Data.DataColumn

        Private dcChkLst_ImpDelNo As Global.System.Data.DataColumn

        Private dcChkLst_ImpDelUnNec As Global.System.Data.DataColumn

        Private dcChkLst_FirDelYes As Global.System.Data.DataColumn

        Private dcChkLst_FirDelNo As Global.System.Data.DataColumn

        Private dcChkLst_FirDelUnNec As Global.System.Data.DataColumn

        Private dcChkLst_FirRifYes As Global.System.Data.DataColumn

        Private dcChkLst_FirRifNo As Global.System.Data.DataColumn

        Private dcChkLst_FirRifUnNec As Global.System.Data.DataColumn

        Private dcChkLst_StaDelYes As Global.System.Data.DataColumn

        Private dcChkLst_StaDelNo As Global.System.Data.DataColumn

        Private dcChkLst_StaDelUnNec As Global.System.Data.DataColumn

        Private dcChkLst_StaRifYes As Global.System.Data.DataColumn

        Private dcChkLst_StaRifNo As Global.System.Data.DataColumn

        Private dcChkLst_StaRifUnNec As Global.System.Data.DataColumn

        Private dcChkLst_PosRifYes As Global.System.Data.DataColumn

        Private dcChkLst_PosRifNo As Global.System.Data.DataColumn

        Private dcChkLst_PosRifUnNec As Global.System.Data.DataColumn

        Private dcChkLst_DelYes As Global.System.Data.DataColumn

        Private dcChkLst_DelNo As Global.System.Data.DataColumn

        Private dcChkLst_DelUnNec As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcBarISARH stands alone between the checklist block and the F24 fields. It has no
        ''' partner with a matching suffix.
        ''' </summary>
        Private dcBarISARH As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatVarF24 and dcOraVarF24 form one pair, and dcVar_DataF24 and dcVar_OraF24 just below
        ''' form another. The names are close but the fields are separate.
        ''' </summary>
        Private dcDatVarF24 As Global.System.Data.DataColumn

        Private dcOraVarF24 As Global.System.Data.DataColumn

        Private dcRettPrimaPres As Global.System.Data.DataColumn

        Private dcIntErroriCont As Global.System.Data.DataColumn

        Private dcVar_DataF24 As Global.System.Data.DataColumn

        Private dcVar_OraF24 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNoTrasfDaF24 and dcTrasfDaF24Avvenuto are independent columns, so each row can hold
        ''' any combination of values in the two.
        ''' </summary>
        Private dcNoTrasfDaF24 As Global.System.Data.DataColumn

        Private dcTrasfDaF24Avvenuto As Global.System.Data.DataColumn

        Private dcCalcoloConv As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDich_CS and dcArchivio_CS share the _CS suffix but reference distinct DataColumn
        ''' objects.
        ''' </summary>
        Private dcDich_CS As Global.System.Data.DataColumn

        Private dcArchivio_CS As Global.System.Data.DataColumn

        Private dcRettificativa730 As Global.System.Data.DataColumn

        Private dcProvConv As Global.System.Data.DataColumn

        Private dcDatVarConv As Global.System.Data.DataColumn

        Private dcOraVarConv As Global.System.Data.DataColumn

        Private dcDatVarPaghe As Global.System.Data.DataColumn

        Private dcOraVarPaghe As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcPeriodoUtDal and dcPeriodoUtAl are two columns. No constraint between them is
        ''' expressed by these declarations.
        ''' </summary>
        Private dcPeriodoUtDal As Global.System.Data.DataColumn

        Private dcPeriodoUtAl As Global.System.Data.DataColumn

        Private dcImprGiovMob As Global.System.Data.DataColumn

        Private dcInvioComTel As Global.System.Data.DataColumn

        Private dcRicezComTel As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcAssenzaStudiCompF and dcAssenzaStudiCompG here, and dcNoStudiCompG and dcNoStudiCompF
        ''' further down, are four separate columns. The second pair is declared in G-then-F order.
        ''' </summary>
        Private dcAssenzaStudiCompF As Global.System.Data.DataColumn

        Private dcAssenzaStudiCompG As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcChkLst_TraImpCalc is a single ChkLst field with neither a Yes/No/UnNec triple nor a
        ''' Yes/No pair. It is separate from the dcChkLst_TraImp triple.
        ''' </summary>
        Private dcChkLst_TraImpCalc As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Int-suffixed fields (CodFisInt, CognomeInt, NomeInt, FirmaInt, TitoloInt) hold
        ''' column references only. The per-row values live in the DataRow objects of the table.
        ''' </summary>
        Private dcCodFisInt As Global.System.Data.DataColumn

        Private dcCognomeInt As Global.System.Data.DataColumn

        Private dcNomeInt As Global.System.Data.DataColumn

        Private dcFirmaInt As Global.System.Data.DataColumn

        Private dcTitoloInt As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Old_ series begins here. Its letters match the single-letter Rich set, and it has no
        ''' Ere, Del, CR or Acconti members.
        ''' </summary>
        Private dcOld_Vers As Global.System.Data.DataColumn

        Private dcOld_Fam As Global.System.Data.DataColumn

        Private dcOld_Quo As Global.System.Data.DataColumn

        Private dcOld_AC As Global.System.Data.DataColumn

        Private dcOld_A As Global.System.Data.DataColumn

        Private dcOld_B As Global.System.Data.DataColumn

        Private dcOld_C As Global.System.Data.DataColumn

        Private dcOld_D As Global.System.Data.DataColumn

        Private dcOld_E As Global.System.Data.DataColumn

        Private dcOld_F As Global.System.Data.DataColumn

        Private dcOld_G As Global.System.Data.DataColumn

        Private dcOld_H As Global.System.Data.DataColumn

        Private dcOld_L As Global.System.Data.DataColumn

        Private dcOld_M As Global.System.Data.DataColumn

        Private dcOld_N As Global.System.Data.DataColumn

        Private dcOld_P As Global.System.Data.DataColumn

        Private dcOld_Q As Global.System.Data.DataColumn

        Private dcOld_R As Global.System.Data.DataColumn

        Private dcOld_S As Global.System.Data.DataColumn

        Private dcOld_T As Global.System.Data.DataColumn

        Private dcOld_U As Global.System.Data.DataColumn

        Private dcOld_W As Global.System.Data.DataColumn

        Private dcOld_X As Global.System.Data.DataColumn

        Private dcOld_Ivs As Global.System.Data.DataColumn

        Private dcOld_ConPro As Global.System.Data.DataColumn

        Private dcOld_FC As Global.System.Data.DataColumn

        Private dcOld_CE As Global.System.Data.DataColumn

        Private dcOld_Comp As Global.System.Data.DataColumn

        Private dcOld_LM As Global.System.Data.DataColumn

        Private dcOld_Autocerti As Global.System.Data.DataColumn

        Private dcOld_VO As Global.System.Data.DataColumn

        Private dcOld_DI As Global.System.Data.DataColumn

        Private dcOld_xMille As Global.System.Data.DataColumn

        Private dcOld_TR As Global.System.Data.DataColumn

        Private dcOld_DirCam As Global.System.Data.DataColumn

        Private dcOld_LC As Global.System.Data.DataColumn

        Private dcOld_NR As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompEC sits outside the main Comp block and has no Rich or Old_ counterpart. It shares
        ''' EC only with dcStatoMessaggiEC further down.
        ''' </summary>
        Private dcCompEC As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumModErrCont joins the NumMod fields declared earlier and is distinct from
        ''' dcIntErroriCont.
        ''' </summary>
        Private dcNumModErrCont As Global.System.Data.DataColumn

        Private dcImpTelem As Global.System.Data.DataColumn

        Private dcDichStudiChiusa As Global.System.Data.DataColumn

        Private dcDichStudiAnamalia As Global.System.Data.DataColumn

        Private dcDichStudiStampata As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcScelta2, dcDescrScelta2, dcSceltaAnomalie2 and dcTipoPres2 carry a 2 suffix, as do the
        ''' NumProtTel fields just below them. Their counterparts without the suffix are separate
        ''' columns.
        ''' </summary>
        Private dcScelta2 As Global.System.Data.DataColumn

        Private dcDescrScelta2 As Global.System.Data.DataColumn

        Private dcSceltaAnomalie2 As Global.System.Data.DataColumn

        Private dcTipoPres2 As Global.System.Data.DataColumn

        Private dcNumProtTel1_2 As Global.System.Data.DataColumn

        Private dcNumProtTel2_2 As Global.System.Data.DataColumn

        Private dcGiaScar2 As Global.System.Data.DataColumn

        Private dcDatPresenta2 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDichOrdInt730, the earlier dcRettificativa730 and the later dcDichTrasf730 all end in
        ''' 730 but are unrelated identifiers to the compiler.
        ''' </summary>
        Private dcDichOrdInt730 As Global.System.Data.DataColumn

        Private dcCalcolo_FRedditi As Global.System.Data.DataColumn

        Private dcAnomalia_2_5_8 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCodFisSosCU and the CodFis fields after it reference separate columns. A DataColumn
        ''' created as a String column has MaxLength -1, which places no length limit until one is
        ''' set.
        ''' </summary>
        Private dcCodFisSosCU As Global.System.Data.DataColumn

        Private dcRegimeForfettario As Global.System.Data.DataColumn

        Private dcCodFisAssCulturale2 As Global.System.Data.DataColumn

        Private dcCognomeAssCulturale2 As Global.System.Data.DataColumn

        Private dcNomeAssCulturale2 As Global.System.Data.DataColumn

        Private dcCodFisSostVol5 As Global.System.Data.DataColumn

        Private dcCodFisRicScienti5 As Global.System.Data.DataColumn

        Private dcCodFisRicSani5 As Global.System.Data.DataColumn

        Private dcCodFisSostSport5 As Global.System.Data.DataColumn

        Private dcAreeProtetteCF As Global.System.Data.DataColumn

        Private dcPartitoPolitico2 As Global.System.Data.DataColumn

        Private dcStabOrg As Global.System.Data.DataColumn

        Private dcDicCompilata As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TraIva checklist item uses the Yes, No and UnNec triple. Its DatVarTraIva and
        ''' OraVarTraIva pair comes right after it, followed by a similar TraColl pair.
        ''' </summary>
        Private dcChkLst_TraIvaYes As Global.System.Data.DataColumn

        Private dcChkLst_TraIvaNo As Global.System.Data.DataColumn

        Private dcChkLst_TraIvaUnNec As Global.System.Data.DataColumn

        Private dcDatVarTraIva As Global.System.Data.DataColumn

        Private dcOraVarTraIva As Global.System.Data.DataColumn

        Private dcDatVarTraColl As Global.System.Data.DataColumn

        Private dcOraVarTraColl As Global.System.Data.DataColumn

        Private dcCodFisBenErrato As Global.System.Data.DataColumn

        Private dcInfedele As Global.System.Data.DataColumn

        Private dcCollegamentoStudi As Global.System.Data.DataColumn

        ''' <summary>
        ''' The RegCS item also follows the triple layout, but the checklist fields after it use
        ''' only Yes and No.
        ''' </summary>
        Private dcChkLst_RegCSYes As Global.System.Data.DataColumn

        Private dcChkLst_RegCSNo As Global.System.Data.DataColumn

        Private dcChkLst_RegCSUnNec As Global.System.Data.DataColumn

        Private dcStatoMessaggiRedd As Global.System.Data.DataColumn

        Private dcNoStudiCompG As Global.System.Data.DataColumn

        Private dcNoStudiCompF As Global.System.Data.DataColumn

        ''' <summary>
        ''' From LibriCont to VistoCon, the checklist items have only Yes and No fields and no UnNec
        ''' member. Code that expects three fields per item will find none for these.
        ''' </summary>
        Private dcChkLst_LibriContYes As Global.System.Data.DataColumn

        Private dcChkLst_LibriContNo As Global.System.Data.DataColumn

        Private dcChkLst_LibroGiorYes As Global.System.Data.DataColumn

        Private dcChkLst_LibroGiorNo As Global.System.Data.DataColumn

        Private dcChkLst_RegBeniYes As Global.System.Data.DataColumn

        Private dcChkLst_RegBeniNo As Global.System.Data.DataColumn

        Private dcChkLst_LibroInveYes As Global.System.Data.DataColumn

        Private dcChkLst_LibroInveNo As Global.System.Data.DataColumn

        Private dcChkLst_ScritContYes As Global.System.Data.DataColumn

        Private dcChkLst_ScritContNo As Global.System.Data.DataColumn

        Private dcChkLst_RegScrittYes As Global.System.Data.DataColumn

        Private dcChkLst_RegScrittNo As Global.System.Data.DataColumn

        Private dcChkLst_RettFiscFYes As Global.System.Data.DataColumn

        Private dcChkLst_RettFiscFNo As Global.System.Data.DataColumn

        Private dcChkLst_RettFiscGYes As Global.System.Data.DataColumn

        Private dcChkLst_RettFiscGNo As Global.System.Data.DataColumn

        Private dcChkLst_DocDeduYes As Global.System.Data.DataColumn

        Private dcChkLst_DocDeduNo As Global.System.Data.DataColumn

        Private dcChkLst_DocDetrYes As Global.System.Data.DataColumn

        Private dcChkLst_DocDetrNo As Global.System.Data.DataColumn

        Private dcChkLst_DocCredYes As Global.System.Data.DataColumn

        Private dcChkLst_DocCredNo As Global.System.Data.DataColumn

        Private dcChkLst_CredEmergYes As Global.System.Data.DataColumn

        Private dcChkLst_CredEmergNo As Global.System.Data.DataColumn

        Private dcChkLst_CompAnnoYes As Global.System.Data.DataColumn

        Private dcChkLst_CompAnnoNo As Global.System.Data.DataColumn

        Private dcChkLst_ConF24SalYes As Global.System.Data.DataColumn

        Private dcChkLst_ConF24SalNo As Global.System.Data.DataColumn

        Private dcChkLst_ConF24AccYes As Global.System.Data.DataColumn

        Private dcChkLst_ConF24AccNo As Global.System.Data.DataColumn

        Private dcChkLst_RitenSubYes As Global.System.Data.DataColumn

        Private dcChkLst_RitenSubNo As Global.System.Data.DataColumn

        Private dcChkLst_CreImpIndYes As Global.System.Data.DataColumn

        Private dcChkLst_CreImpIndNo As Global.System.Data.DataColumn

        Private dcChkLst_PerdPregYes As Global.System.Data.DataColumn

        Private dcChkLst_PerdPregNo As Global.System.Data.DataColumn

        Private dcChkLst_UtiPerPreYes As Global.System.Data.DataColumn

        Private dcChkLst_UtiPerPreNo As Global.System.Data.DataColumn

        Private dcChkLst_ContrPosYes As Global.System.Data.DataColumn

        Private dcChkLst_ContrPosNo As Global.System.Data.DataColumn

        Private dcChkLst_VistoConYes As Global.System.Data.DataColumn

        Private dcChkLst_VistoConNo As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatChkLst_Redd puts Dat before the ChkLst prefix, so a scan for names beginning with
        ''' ChkLst will not include it.
        ''' </summary>
        Private dcDatChkLst_Redd As Global.System.Data.DataColumn

        Private dcFromPCH4 As Global.System.Data.DataColumn

        Private dcPresTardiva As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatVarRXdaF24 and dcOraVarRXdaF24 are another date and time pair. Their da in lower
        ''' case does not matter to the compiler, which ignores identifier case.
        ''' </summary>
        Private dcDatVarRXdaF24 As Global.System.Data.DataColumn

        Private dcOraVarRXdaF24 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The StatoMessaggi fields begin here and continue to LC. dcStatoMessaggiRedd, declared
        ''' earlier, and dcStatoMessaggiINTCORR, declared later, carry the same prefix outside this
        ''' run.
        ''' </summary>
        Private dcStatoMessaggiDIRCAM As Global.System.Data.DataColumn

        Private dcStatoMessaggiIMP As Global.System.Data.DataColumn

        Private dcStatoMessaggiANA As Global.System.Data.DataColumn

        Private dcStatoMessaggiRA As Global.System.Data.DataColumn

        Private dcStatoMessaggiRB As Global.System.Data.DataColumn

        Private dcStatoMessaggiRC As Global.System.Data.DataColumn

        Private dcStatoMessaggiRD As Global.System.Data.DataColumn

        Private dcStatoMessaggiRE As Global.System.Data.DataColumn

        Private dcStatoMessaggiRF As Global.System.Data.DataColumn

        Private dcStatoMessaggiRG As Global.System.Data.DataColumn

        Private dcStatoMessaggiRH As Global.System.Data.DataColumn

        Private dcStatoMessaggiRL As Global.System.Data.DataColumn

        Private dcStatoMessaggiRM As Global.System.Data.DataColumn

        Private dcStatoMessaggiRN As Global.System.Data.DataColumn

        Private dcStatoMessaggiRP As Global.System.Data.DataColumn

        Private dcStatoMessaggiRQ As Global.System.Data.DataColumn

        Private dcStatoMessaggiRR As Global.System.Data.DataColumn

        Private dcStatoMessaggiRT As Global.System.Data.DataColumn

        Private dcStatoMessaggiRU As Global.System.Data.DataColumn

        Private dcStatoMessaggiRW As Global.System.Data.DataColumn

        Private dcStatoMessaggiRX As Global.System.Data.DataColumn

        Private dcStatoMessaggiFAM As Global.System.Data.DataColumn

        Private dcStatoMessaggiRS As Global.System.Data.DataColumn

        Private dcStatoMessaggiIVS As Global.System.Data.DataColumn

        Private dcStatoMessaggiAC As Global.System.Data.DataColumn

        Private dcStatoMessaggiFC As Global.System.Data.DataColumn

        Private dcStatoMessaggiCONTR As Global.System.Data.DataColumn

        Private dcStatoMessaggiIMPAGR As Global.System.Data.DataColumn

        Private dcStatoMessaggiCE As Global.System.Data.DataColumn

        Private dcStatoMessaggiTR As Global.System.Data.DataColumn

        Private dcStatoMessaggiLM As Global.System.Data.DataColumn

        Private dcStatoMessaggiACC As Global.System.Data.DataColumn

        Private dcStatoMessaggiMILLE As Global.System.Data.DataColumn

        Private dcStatoMessaggiNR As Global.System.Data.DataColumn

        Private dcStatoMessaggiRV As Global.System.Data.DataColumn

        Private dcStatoMessaggiCR As Global.System.Data.DataColumn

        Private dcStatoMessaggiVERS As Global.System.Data.DataColumn

        Private dcStatoMessaggiRK As Global.System.Data.DataColumn

        Private dcStatoMessaggiEC As Global.System.Data.DataColumn

        Private dcStatoMessaggiDI As Global.System.Data.DataColumn

        Private dcStatoMessaggiLC As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcDatPresDich is distinct from both dcDatPresenta and dcDatPresenta2.
        ''' </summary>
        Private dcDatPresDich As Global.System.Data.DataColumn

        Private dcNumIns_RP90 As Global.System.Data.DataColumn

        Private dcRichCU As Global.System.Data.DataColumn

        Private dcCompCU As Global.System.Data.DataColumn

        ''' <summary>
        ''' The CasFisCU item lists its triple first and its DatVar and OraVar pair afterwards. The
        ''' ImpCaFi and ImpPDS groups that follow list the pair first and add an Eseguito field
        ''' after the triple.
        ''' </summary>
        Private dcChkLst_CasFisCUYes As Global.System.Data.DataColumn

        Private dcChkLst_CasFisCUNo As Global.System.Data.DataColumn

        Private dcChkLst_CasFisCUUnNec As Global.System.Data.DataColumn

        Private dcDatVarCasFisCU As Global.System.Data.DataColumn

        Private dcOraVarCasFisCU As Global.System.Data.DataColumn

        Private dcRigenerareDaCU As Global.System.Data.DataColumn

        Private dcDatVarImpCaFi As Global.System.Data.DataColumn

        Private dcOraVarImpCaFi As Global.System.Data.DataColumn

        Private dcChkLst_ImpCaFiYes As Global.System.Data.DataColumn

        Private dcChkLst_ImpCaFiNo As Global.System.Data.DataColumn

        Private dcChkLst_ImpCaFiUnNec As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcImpCasFiscEseguito spells out CasFisc, while the ImpCaFi fields just above use the
        ''' shorter CaFi. A search by either spelling finds only part of the group.
        ''' </summary>
        Private dcImpCasFiscEseguito As Global.System.Data.DataColumn

        Private dcStatoMessaggiINTCORR As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcCompIntCorr and dcRichIntCorr are declared in the reverse of the Rich-then-Comp order
        ''' used by RichCU and CompCU just above.
        ''' </summary>
        Private dcCompIntCorr As Global.System.Data.DataColumn

        Private dcRichIntCorr As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcConsideraVersato has no paired field. If it is ever removed from its table's Columns
        ''' collection, its Table property becomes Nothing while this field still references the
        ''' detached column.
        ''' </summary>
        Private dcConsideraVersato As Global.System.Data.DataColumn

        Private dcDatVarAccRidPrev As Global.System.Data.DataColumn

        Private dcOraVarAccRidPrev As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumS_RighiS490 extends the NumS_Righi family declared much earlier, which a search
        ''' within that earlier block will not find.
        ''' </summary>
        Private dcNumS_RighiS490 As Global.System.Data.DataColumn

        Private dcPresVistoSuperBonus As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcFlagEsoneroVistoConf and dcEsoneroVistoConf differ only by the Flag prefix, and both
        ''' are separate from dcVistoConf.
        ''' </summary>
        Private dcFlagEsoneroVistoConf As Global.System.Data.DataColumn

        Private dcEsoneroVistoConf As Global.System.Data.DataColumn

        Private dcNumS_RighiPatentBox As Global.System.Data.DataColumn

        Private dcNumS_RighiS147 As Global.System.Data.DataColumn

        Private dcDataAcc As Global.System.Data.DataColumn

        Private dcDatVarImpPDS As Global.System.Data.DataColumn

        Private dcOraVarImpPDS As Global.System.Data.DataColumn

        Private dcChkLst_ImpPDSYes As Global.System.Data.DataColumn

        Private dcChkLst_ImpPDSNo As Global.System.Data.DataColumn

        Private dcChkLst_ImpPDSUnNec As Global.System.Data.DataColumn

        Private dcImpPDSEseguito As Global.System.Data.DataColumn

        Private dcNumS_RighiS37c20 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The StatoArch fields for ModRedd, ImpRedd and Prosp precede the DatVarArch, OraVarArch
        ''' and SiglaOpArch triple. The 258 variants declared later belong to the same naming
        ''' family.
        ''' </summary>
        Private dcStatoArchModRedd As Global.System.Data.DataColumn

        Private dcStatoArchImpRedd As Global.System.Data.DataColumn

        Private dcStatoArchProsp As Global.System.Data.DataColumn

        Private dcDatVarArch As Global.System.Data.DataColumn

        Private dcOraVarArch As Global.System.Data.DataColumn

        Private dcSiglaOpArch As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcPubblica and dcNotifica stand alone. Adding either column to a second DataTable while
        ''' it is still in this one throws ArgumentException, because a DataColumn belongs to at
        ''' most one table.
        ''' </summary>
        Private dcPubblica As Global.System.Data.DataColumn

        Private dcNotifica As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumS_F_ZES and dcNumS_G_ZES add a ZES qualifier for the F and G letters only,
        ''' continuing the NumS_ family from far above.
        ''' </summary>
        Private dcNumS_F_ZES As Global.System.Data.DataColumn

        Private dcNumS_G_ZES As Global.System.Data.DataColumn

        Private dcStatoArch258 As Global.System.Data.DataColumn

        Private dcStatoArchImp258 As Global.System.Data.DataColumn

        Private dcDichTrasf730 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcNumIns_RC16 and, a few fields further on, dcNumIns_RC17 extend the NumIns_ family.
        ''' dcNumIns_RR_sezIII writes sez in lower case, unlike the Sez used elsewhere; since
        ''' identifiers ignore case, that makes no difference to the compiler.
        ''' </summary>
        Private dcNumIns_RC16 As Global.System.Data.DataColumn

        Private dcNumS_RighiS494 As Global.System.Data.DataColumn

        Private dcNumIns_RR_sezIII As Global.System.Data.DataColumn

        Private dcNumTSezIX As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcIndiceISA and dcMediaIndISA are two columns. Any relation between them, such as one
        ''' averaging the other, is not expressed by these declarations.
        ''' </summary>
        Private dcIndiceISA As Global.System.Data.DataColumn

        Private dcMediaIndISA As Global.System.Data.DataColumn

        Private dcNumIns_RC17 As Global.System.Data.DataColumn

        ''' <summary>
        ''' dcLasDelega, dcLasRifiuto and their Succ variants complete the Las family begun earlier.
        ''' They are independent of the ChkLst Del, FirDel and FirRif items.
        ''' </summary>
        Private dcLasDelega As Global.System.Data.DataColumn

        Private dcLasRifiuto As Global.System.Data.DataColumn

        Private dcLasDelegaSucc As Global.System.Data.DataColumn

        Private dcLasRifiutoSucc As Global.System.Data.DataColumn

        ''' <summary>
        ''' The three Sys_ fields close the list. Being declared last gives their columns no special
        ''' position, since a column's Ordinal depends only on when it was added to the table's
        ''' Columns collection.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn

        Private dcSys_Identity As Global.System.Data.DataColumn

        Private dcSys_NumDic As Global.System.Data.DataColumn
    End Class

End Class

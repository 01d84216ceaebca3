Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


    
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_006DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field below holds a private reference to one column of this table. A field stays
        ''' Nothing until it is assigned, and calling a member through it before then throws a
        ''' NullReferenceException. The DebuggerStepThrough attribute applies to the whole partial
        ''' class, so the debugger steps over its code instead of into it.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Visual Basic identifiers are not case-sensitive. A new field that differs from dcFLAG
        ''' only in case, such as dcFlag, would therefore clash with it at compile time. dcFlagEdit
        ''' two lines down is distinct only because its name is longer.
        ''' </summary>
        Private dcDatVar As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' OraVar follows DatVar directly and shares its Var ending. The two are separate
        ''' DataColumn fields, linked only by position, so code that changes how one is handled has
        ''' to be checked against the other by hand.
        ''' </summary>
        Private dcOraVar As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Flag-type fields here use two naming forms. Some put Flag first: FlagEdit, and further
        ''' down FlagCod03, FlagExArt118e123, FlagArt96, FlagAmmInded, FlagDedArt66c5 and
        ''' FlagDedRegione. Others end in _Flag: RitNoUtil_Flag, TerrFabbr_Flag and ErogLib_c2_Flag.
        ''' A search for one form misses the other, and dcFLAG above matches neither.
        ''' </summary>
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These three Chiave fields are declared together. Keep them adjacent when adding columns
        ''' so the group stays easy to find.
        ''' </summary>
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These three are the only fields in the class with the Chiave prefix. The block is the
        ''' complete set, and nothing later in the declarations adds a fourth.
        ''' </summary>
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ChiaveMov closes the Chiave group, and the field on the next line is no longer part of
        ''' it. A further key column belongs above that next line, not after it.
        ''' </summary>
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Provenienza has a longer namesake, dcProvenienzaBil, declared just before the BILANCI_
        ''' block. They are two distinct columns, so renaming or retyping one does not carry over to
        ''' the other.
        ''' </summary>
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcCalc_F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UtileLordo and PerditaLordo are declared as a pair, and UtileEserc and PerditaEserc
        ''' follow as a second pair. UtLordo, declared much further down, is a separate field with a
        ''' shorter spelling and is not an alias of this one.
        ''' </summary>
        Private dcUtileLordo As Global.System.Data.DataColumn
        
        Private dcPerditaLordo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UtileEserc and PerditaEserc repeat the pairing of the two Lordo fields above: Utile
        ''' first, then Perdita. A new field in this pattern would keep that order.
        ''' </summary>
        Private dcUtileEserc As Global.System.Data.DataColumn
        
        Private dcPerditaEserc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' dcIAS is a single column. The IAS-prefixed fields further down, from IASImmobili_c1 to
        ''' IASAttFin_c2, form their own block of twenty and are not declared next to it.
        ''' </summary>
        Private dcIAS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rim is a short stem that also begins Rim92_92b_93_94 and sits inside IASRim_c1,
        ''' IASRim_c2 and the Rimanenza-style names. Match the whole field name when locating this
        ''' field.
        ''' </summary>
        Private dcRim As Global.System.Data.DataColumn
        
        Private dcOpe As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Att1094 shares its digits with SocAgr1094 and C08C1094 further down, while SocAgr1093
        ''' and C08C1093 share 1093. These are five separate fields, each backed by its own column.
        ''' </summary>
        Private dcAtt1094 As Global.System.Data.DataColumn
        
        Private dcQuotaImpresa As Global.System.Data.DataColumn
        
        Private dcAzCong As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ImpFam has a companion count field, NumModImpFam, declared far below among the Flag and
        ''' F52 fields rather than here.
        ''' </summary>
        Private dcImpFam As Global.System.Data.DataColumn
        
        Private dcRegContrSucc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The CompPos_ fields end in Unico, and the underscore sits after CompPos. Other Unico
        ''' names place it differently: PerdMarittUnico, UtiTraspUnico and ProvNoCompUnico have
        ''' none, PlusvPartEs_Unico and DivEsclusi_Unico put it before Unico, and UnicoStp and
        ''' UnicoStpRS start with the word.
        ''' </summary>
        Private dcCompPos_AmmortUnico As Global.System.Data.DataColumn
        
        Private dcCompPos_RettifUnico As Global.System.Data.DataColumn
        
        Private dcCompPos_AccantUnico As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TotUnico closes the CompPos_ group in the parts-then-total order, but Tot is at the
        ''' start of its suffix. A search for names ending in TOT will not find it.
        ''' </summary>
        Private dcCompPos_TotUnico As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The _c1 field is declared before the unsuffixed PlusvAut. PlusvDim_c1 and PlusvDim
        ''' further down repeat this exact layout.
        ''' </summary>
        Private dcPlusvAut_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvAut As Global.System.Data.DataColumn
        
        Private dcContrAut As Global.System.Data.DataColumn
        
        Private dcCompStra As Global.System.Data.DataColumn
        
        Private dcTonnageTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SocAgr1093 and SocAgr1094 follow the digit order 1093 then 1094, as do C08C1093 and
        ''' C08C1094 later. Keep the lower number first if either pair is extended.
        ''' </summary>
        Private dcSocAgr1093 As Global.System.Data.DataColumn
        
        Private dcSocAgr1094 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Three separate fields carry this stem: Agriturismo here, ReddAgriturismo four lines down
        ''' and RicAgriturismo_SP further on. Each has its own column.
        ''' </summary>
        Private dcAgriturismo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RedDetAltro is spelled with a single d, like RedPartAltroMin further down, while its
        ''' neighbours use Redd. A search for the Redd prefix misses both of these fields.
        ''' </summary>
        Private dcRedDetAltro As Global.System.Data.DataColumn
        
        Private dcReddTerreni As Global.System.Data.DataColumn
        
        Private dcReddFabb As Global.System.Data.DataColumn
        
        Private dcReddAgriturismo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddImmobiliTOT follows ReddTerreni, ReddFabb and ReddAgriturismo in the
        ''' parts-then-total order. RedDetAltro sits just before that run and differs in spelling.
        ''' </summary>
        Private dcReddImmobiliTOT As Global.System.Data.DataColumn
        
        Private dcSpeImmobili As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AdegParStudi and the two Ric fields after it stand between the Redd and Rim groups and
        ''' are not closed by any TOT column of their own.
        ''' </summary>
        Private dcAdegParStudi As Global.System.Data.DataColumn
        
        Private dcRicAltro As Global.System.Data.DataColumn
        
        Private dcRicNoAnnotati As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name uses underscores between digit groups and includes a letter after the first 92.
        ''' Copy it exactly when building a column name from it, since any normalisation of the
        ''' underscores gives a different identifier.
        ''' </summary>
        Private dcRim92_92b_93_94 As Global.System.Data.DataColumn
        
        Private dcCompAmmNoCorr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IntArt_96_61 and AltriInt are the two parts declared before IntTOT. Here TOT is joined
        ''' directly to the stem, unlike VariazExArt_TOT further down.
        ''' </summary>
        Private dcIntArt_96_61 As Global.System.Data.DataColumn
        
        Private dcAltriInt As Global.System.Data.DataColumn
        
        Private dcIntTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ImpDiffEsPrec and AltreImpInd precede ImpIndedTOT, yet the total spells its stem Inded
        ''' while AltreImpInd uses Ind. Matching on a common stem does not link them.
        ''' </summary>
        Private dcImpDiffEsPrec As Global.System.Data.DataColumn
        
        Private dcAltreImpInd As Global.System.Data.DataColumn
        
        Private dcImpIndedTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Oneri group runs from OneriInded to OneriTOT: five fields, with Oneri_c1 in the
        ''' middle using the _c1 form rather than a word suffix.
        ''' </summary>
        Private dcOneriInded As Global.System.Data.DataColumn
        
        Private dcOneriDedRedd As Global.System.Data.DataColumn
        
        Private dcOneri_c1 As Global.System.Data.DataColumn
        
        Private dcOneriAltro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' OneriTOT closes the Oneri group. SpeseArt164 on the next line begins a new stretch and
        ''' is not one of its parts.
        ''' </summary>
        Private dcOneriTOT As Global.System.Data.DataColumn
        
        Private dcSpeseArt164 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MinusvNeg and AltreMinusv are the parts declared before MinusvTOT. The stem is placed at
        ''' the start of one name and at the end of the other.
        ''' </summary>
        Private dcMinusvNeg As Global.System.Data.DataColumn
        
        Private dcAltreMinusv As Global.System.Data.DataColumn
        
        Private dcMinusvTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MinusvEsenti is declared after MinusvTOT. Under the parts-then-total order it therefore
        ''' sits outside the run that leads up to that total.
        ''' </summary>
        Private dcMinusvEsenti As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Six AmmNoDed fields end at AmmNoDedTOT: BeniMat, BeniNoMat, 102bis, _c1, 104 and TOT.
        ''' Their suffixes mix words, digits and the _c1 form, so they cannot be generated from one
        ''' pattern.
        ''' </summary>
        Private dcAmmNoDedBeniMat As Global.System.Data.DataColumn
        
        Private dcAmmNoDedBeniNoMat As Global.System.Data.DataColumn
        
        Private dcAmmNoDed102bis As Global.System.Data.DataColumn
        
        Private dcAmmNoDed_c1 As Global.System.Data.DataColumn
        
        Private dcAmmNoDed104 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AmmNoDedTOT closes its group. AltriAmmoInded, declared much later, uses the longer Ammo
        ''' stem and is not part of this block.
        ''' </summary>
        Private dcAmmNoDedTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The three numbered VariazExArt columns come first, followed by their TOT column. The
        ''' same parts-then-total order is used by the other groups that end in TOT.
        ''' </summary>
        Private dcVariazExArt_c1 As Global.System.Data.DataColumn
        
        Private dcVariazExArt_c2 As Global.System.Data.DataColumn
        
        Private dcVariazExArt_c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' VariazExArt_TOT puts an underscore before TOT, as do ReddPart_TOT, PerdPart_TOT and
        ''' PerdTrasf_TOT further down. OneriTOT, IntTOT and most others have none. Collecting all
        ''' TOT columns needs both spellings.
        ''' </summary>
        Private dcVariazExArt_TOT As Global.System.Data.DataColumn
        
        Private dcAltreSpSost As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpesePiuEs and AltreSpese have Dim-suffixed namesakes, SpesePiuEsDim and AltreSpeseDim,
        ''' declared after the increasing-variation totals. Each of the four has its own column.
        ''' </summary>
        Private dcSpesePiuEs As Global.System.Data.DataColumn
        
        Private dcCostiInd As Global.System.Data.DataColumn
        
        Private dcAltreSpese As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpeRappInded and SpeRappDed100 use the SpeRapp stem, SpeseRapp_c1 and _c2 below use
        ''' SpeseRapp, and SpRapprDedC1 further on uses SpRappr. The three spellings are distinct
        ''' identifiers.
        ''' </summary>
        Private dcSpeRappInded As Global.System.Data.DataColumn
        
        Private dcSpeRappDed100 As Global.System.Data.DataColumn
        
        Private dcSpeDedParziale As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpeDedParziale75 follows SpeDedParziale and ends in the same digits as SpeAlbDed75,
        ''' declared later. The shared digits do not make them one group in code.
        ''' </summary>
        Private dcSpeDedParziale75 As Global.System.Data.DataColumn
        
        Private dcRicGestCaratt As Global.System.Data.DataColumn
        
        Private dcRapprLimDed As Global.System.Data.DataColumn
        
        Private dcSpeAlb As Global.System.Data.DataColumn
        
        Private dcSpeseRapp_c1 As Global.System.Data.DataColumn
        
        Private dcSpeseRapp_c2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpeseTOT is the first total after VariazExArt_TOT. Under the parts-then-total order, the
        ''' fields from AltreSpSost down to SpeseRapp_c2 are the ones declared before it.
        ''' </summary>
        Private dcSpeseTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Three spellings of one stem occur here: Sp in SpManutenzione, Spe in SpeAlb and Spese in
        ''' SpeseTOT. A prefix search needs all three.
        ''' </summary>
        Private dcSpManutenzione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Art105_c1 and Art106_c2 on the next line have different numbers, so they are not a _c1
        ''' and _c2 pair of one stem. Neither has a matching partner with the other suffix.
        ''' </summary>
        Private dcArt105_c1 As Global.System.Data.DataColumn
        
        Private dcArt106_c2 As Global.System.Data.DataColumn
        
        Private dcAltriAccSval As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AccSvalTOT has only AltriAccSval with the same stem before it. The two Art fields above
        ''' it are the other parts in the parts-then-total order.
        ''' </summary>
        Private dcAccSvalTOT As Global.System.Data.DataColumn
        
        Private dcSinistriAltro As Global.System.Data.DataColumn
        
        Private dcSinistriC3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SinistriAltro, SinistriC3 and SinistriTOT are mirrored three fields later by
        ''' RisSinistriAltro, RisSinistriC3 and RisSinistriTOT. C3 here has a capital C and no
        ''' underscore, unlike the _c3 form used elsewhere.
        ''' </summary>
        Private dcSinistriTOT As Global.System.Data.DataColumn
        
        Private dcSpEccQuotaDed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DiffCambiAum has a Dim twin, DiffCambiDim, declared after ReddEsenteTOT. The Aum/Dim
        ''' pairing is kept by name only.
        ''' </summary>
        Private dcDiffCambiAum As Global.System.Data.DataColumn
        
        Private dcP_Rimanenza As Global.System.Data.DataColumn
        
        Private dcP_Opere As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' P_SedeMan comes right before P_Sede. DedCarbMan and DedCarb, and F52c5Man and F52c5, use
        ''' the same layout: the Man-suffixed field first, then its plain twin. A new Man twin would
        ''' follow that order.
        ''' </summary>
        Private dcP_SedeMan As Global.System.Data.DataColumn
        
        Private dcP_Sede As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' VarDivAum is one field. VarDivSucc99, among the 99-suffixed fields further on, is a
        ''' separate column despite the shared VarDiv stem.
        ''' </summary>
        Private dcVarDivAum As Global.System.Data.DataColumn
        
        Private dcSpeTrasfContab As Global.System.Data.DataColumn
        
        Private dcSpeTrasfArt95c4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' VarAumDaRT starts with VarAum but is not one of the Cod and Val pairs below. A search or
        ''' loop keyed on the VarAum prefix also picks up this field and the two VarAum totals.
        ''' </summary>
        Private dcVarAumDaRT As Global.System.Data.DataColumn
        
        Private dcDaAltAProspettoL As Global.System.Data.DataColumn
        
        Private dcCompPosDivAltri As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CompPosDivALTA is written with capitals, while CompPosDivAltri above is not. Visual
        ''' Basic ignores case in identifiers, but a case-sensitive text search has to match each
        ''' spelling exactly.
        ''' </summary>
        Private dcCompPosDivALTA As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Increasing variations are stored as pairs: a Cod field followed by the Val field with
        ''' the same two-digit suffix. The suffixes skip numbers but are declared in ascending
        ''' order, so a new pair goes at its numeric position and not at the end.
        ''' </summary>
        Private dcVarAumCod01 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The increasing list holds 39 Cod and Val pairs, or 78 fields, with suffixes from 01 to
        ''' 99. Twelve of those suffixes (07, 09, 13, 17, 18, 30, 35, 39, 45, 46, 54 and 70) have no
        ''' pair in the decreasing list.
        ''' </summary>
        Private dcVarAumVal01 As Global.System.Data.DataColumn
        
        Private dcVarAumCod03 As Global.System.Data.DataColumn
        
        Private dcVarAumVal03 As Global.System.Data.DataColumn
        
        Private dcVarAumCod04 As Global.System.Data.DataColumn
        
        Private dcVarAumVal04 As Global.System.Data.DataColumn
        
        Private dcVarAumCod05 As Global.System.Data.DataColumn
        
        Private dcVarAumVal05 As Global.System.Data.DataColumn
        
        Private dcVarAumCod06 As Global.System.Data.DataColumn
        
        Private dcVarAumVal06 As Global.System.Data.DataColumn
        
        Private dcVarAumCod07 As Global.System.Data.DataColumn
        
        Private dcVarAumVal07 As Global.System.Data.DataColumn
        
        Private dcVarAumCod09 As Global.System.Data.DataColumn
        
        Private dcVarAumVal09 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Suffix 10 is followed directly by 13, so 11 and 12 have no increasing pair. The
        ''' decreasing list does have a pair for 12.
        ''' </summary>
        Private dcVarAumCod10 As Global.System.Data.DataColumn
        
        Private dcVarAumVal10 As Global.System.Data.DataColumn
        
        Private dcVarAumCod13 As Global.System.Data.DataColumn
        
        Private dcVarAumVal13 As Global.System.Data.DataColumn
        
        Private dcVarAumCod15 As Global.System.Data.DataColumn
        
        Private dcVarAumVal15 As Global.System.Data.DataColumn
        
        Private dcVarAumCod17 As Global.System.Data.DataColumn
        
        Private dcVarAumVal17 As Global.System.Data.DataColumn
        
        Private dcVarAumCod18 As Global.System.Data.DataColumn
        
        Private dcVarAumVal18 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Suffix 29 follows 18 directly, with no fields for 19 to 28. A new pair in that range
        ''' goes between the 18 and 29 pairs.
        ''' </summary>
        Private dcVarAumCod29 As Global.System.Data.DataColumn
        
        Private dcVarAumVal29 As Global.System.Data.DataColumn
        
        Private dcVarAumCod30 As Global.System.Data.DataColumn
        
        Private dcVarAumVal30 As Global.System.Data.DataColumn
        
        Private dcVarAumCod33 As Global.System.Data.DataColumn
        
        Private dcVarAumVal33 As Global.System.Data.DataColumn
        
        Private dcVarAumCod34 As Global.System.Data.DataColumn
        
        Private dcVarAumVal34 As Global.System.Data.DataColumn
        
        Private dcVarAumCod35 As Global.System.Data.DataColumn
        
        Private dcVarAumVal35 As Global.System.Data.DataColumn
        
        Private dcVarAumCod39 As Global.System.Data.DataColumn
        
        Private dcVarAumVal39 As Global.System.Data.DataColumn
        
        Private dcVarAumCod41 As Global.System.Data.DataColumn
        
        Private dcVarAumVal41 As Global.System.Data.DataColumn
        
        Private dcVarAumCod43 As Global.System.Data.DataColumn
        
        Private dcVarAumVal43 As Global.System.Data.DataColumn
        
        Private dcVarAumCod44 As Global.System.Data.DataColumn
        
        Private dcVarAumVal44 As Global.System.Data.DataColumn
        
        Private dcVarAumCod45 As Global.System.Data.DataColumn
        
        Private dcVarAumVal45 As Global.System.Data.DataColumn
        
        Private dcVarAumCod46 As Global.System.Data.DataColumn
        
        Private dcVarAumVal46 As Global.System.Data.DataColumn
        
        Private dcVarAumCod47 As Global.System.Data.DataColumn
        
        Private dcVarAumVal47 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 53 follows 47, leaving 48 to 52 without increasing pairs. The decreasing list has a pair
        ''' for 50 in that gap.
        ''' </summary>
        Private dcVarAumCod53 As Global.System.Data.DataColumn
        
        Private dcVarAumVal53 As Global.System.Data.DataColumn
        
        Private dcVarAumCod54 As Global.System.Data.DataColumn
        
        Private dcVarAumVal54 As Global.System.Data.DataColumn
        
        Private dcVarAumCod56 As Global.System.Data.DataColumn
        
        Private dcVarAumVal56 As Global.System.Data.DataColumn
        
        Private dcVarAumCod57 As Global.System.Data.DataColumn
        
        Private dcVarAumVal57 As Global.System.Data.DataColumn
        
        Private dcVarAumCod58 As Global.System.Data.DataColumn
        
        Private dcVarAumVal58 As Global.System.Data.DataColumn
        
        Private dcVarAumCod59 As Global.System.Data.DataColumn
        
        Private dcVarAumVal59 As Global.System.Data.DataColumn
        
        Private dcVarAumCod62 As Global.System.Data.DataColumn
        
        Private dcVarAumVal62 As Global.System.Data.DataColumn
        
        Private dcVarAumCod63 As Global.System.Data.DataColumn
        
        Private dcVarAumVal63 As Global.System.Data.DataColumn
        
        Private dcVarAumCod66 As Global.System.Data.DataColumn
        
        Private dcVarAumVal66 As Global.System.Data.DataColumn
        
        Private dcVarAumCod67 As Global.System.Data.DataColumn
        
        Private dcVarAumVal67 As Global.System.Data.DataColumn
        
        Private dcVarAumCod68 As Global.System.Data.DataColumn
        
        Private dcVarAumVal68 As Global.System.Data.DataColumn
        
        Private dcVarAumCod69 As Global.System.Data.DataColumn
        
        Private dcVarAumVal69 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 70 appears in the increasing list only. In the decreasing list, 69 is followed by 71.
        ''' </summary>
        Private dcVarAumCod70 As Global.System.Data.DataColumn
        
        Private dcVarAumVal70 As Global.System.Data.DataColumn
        
        Private dcVarAumCod71 As Global.System.Data.DataColumn
        
        Private dcVarAumVal71 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pair 99 is the highest suffix in both lists and closes both. It is separate from the
        ''' eight fields further down whose names merely end in 99, such as VarDivSucc99.
        ''' </summary>
        Private dcVarAumCod99 As Global.System.Data.DataColumn
        
        Private dcVarAumVal99 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Both totals follow the last Cod and Val pair. New increasing pairs go above these two
        ''' lines.
        ''' </summary>
        Private dcAltreVarAumTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The two increasing totals put AltreVarAumTOT before VarAumTOT. The decreasing totals
        ''' later use the same order, AltreVarDimTOT then VarDimTOT.
        ''' </summary>
        Private dcVarAumTOT As Global.System.Data.DataColumn
        
        Private dcPlusvDim_c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PlusvDim repeats the layout of PlusvAut_c1 and PlusvAut: the _c1 field first, then the
        ''' unsuffixed one.
        ''' </summary>
        Private dcPlusvDim As Global.System.Data.DataColumn
        
        Private dcPerdMarittUnico As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UtiTraspUnico and PerdMarittUnico join the Unico-ending names spread through the class.
        ''' They are not grouped with the CompPos_ Unico block near the top.
        ''' </summary>
        Private dcUtiTraspUnico As Global.System.Data.DataColumn
        
        Private dcProvImmNoStrum As Global.System.Data.DataColumn
        
        Private dcComp95c5_H As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Comp95c5_H and Comp95c5_L share one stem and differ only in the final letter after an
        ''' underscore. UtiCompTOT two lines down follows them.
        ''' </summary>
        Private dcComp95c5_L As Global.System.Data.DataColumn
        
        Private dcUtiCompTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sval_106TOT puts an underscore before the digits and none before TOT, another spelling
        ''' to allow for when collecting TOT columns.
        ''' </summary>
        Private dcSval_106TOT As Global.System.Data.DataColumn
        
        Private dcRisSinistriAltro As Global.System.Data.DataColumn
        
        Private dcRisSinistriC3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RisSinistriAltro, RisSinistriC3 and RisSinistriTOT copy the Sinistri layout declared
        ''' earlier. RisSinistriPerPrec and Sinistri_c2, declared much later, are outside both
        ''' trios.
        ''' </summary>
        Private dcRisSinistriTOT As Global.System.Data.DataColumn
        
        Private dcSpesePiuEsDim As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpesePiuEsDim and AltreSpeseDim are the Dim namesakes of SpesePiuEs and AltreSpese near
        ''' the top. They sit here, after the increasing totals, rather than beside their namesakes.
        ''' </summary>
        Private dcAltreSpeseDim As Global.System.Data.DataColumn
        
        Private dcQuoDedSpRappr As Global.System.Data.DataColumn
        
        Private dcSpeAlbDed75 As Global.System.Data.DataColumn
        
        Private dcSpRapprDedC1 As Global.System.Data.DataColumn
        
        Private dcSpRapprDedC2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SpRapprDed has C1, C2 and C4, with no C3. A C3 field would go between C2 and C4 to keep
        ''' the numeric order.
        ''' </summary>
        Private dcSpRapprDedC4 As Global.System.Data.DataColumn
        
        Private dcProvNoCompUnico As Global.System.Data.DataColumn
        
        Private dcPlusvPartEs_Unico As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PlusvPartEs_Unico and DivEsclusi_Unico have further variants much later:
        ''' PlusvPartEs_DivSucc, PlusvPartEs_BlackLis, DivEsclusi_DivSucc and DivEsclusi_BlackList.
        ''' BlackLis is spelled without the final t, so a search for BlackList misses it.
        ''' </summary>
        Private dcDivEsclusi_Unico As Global.System.Data.DataColumn
        
        Private dcRicAgriturismo_SP As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RicAgriturismo_SP ends in _SP, like RimanOp_SP_ENC, RimanenzaSC_SP, CompNegSC_SP and
        ''' ACE_SP. The underscore before SP is not always placed the same way.
        ''' </summary>
        Private dcUtiPrivUnico As Global.System.Data.DataColumn
        
        Private dcIrapIndedAli As Global.System.Data.DataColumn
        
        Private dcIrapIndEsente As Global.System.Data.DataColumn
        
        Private dcBonusCapEsente As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PatentBox has only a _c2 field, with no _c1. ReddLordo_c2 further down is likewise
        ''' declared without a _c1 partner.
        ''' </summary>
        Private dcPatentBox_c2 As Global.System.Data.DataColumn
        
        Private dcDocumentazione As Global.System.Data.DataColumn
        
        Private dcEsNaviPescaC5 As Global.System.Data.DataColumn
        
        Private dcNaviRegistroInt As Global.System.Data.DataColumn
        
        Private dcNaviCrociera As Global.System.Data.DataColumn
        
        Private dcAttTrasfTerrStato As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddEsenteTOT follows the Navi fields and AttTrasfTerrStato in the parts-then-total
        ''' order. ReddEsenteZFU, declared much later, is a separate column outside this run.
        ''' </summary>
        Private dcReddEsenteTOT As Global.System.Data.DataColumn
        
        Private dcDiffCambiDim As Global.System.Data.DataColumn
        
        Private dcRimanOp_SP_ENC As Global.System.Data.DataColumn
        
        Private dcRimanenzaSC_SP As Global.System.Data.DataColumn
        
        Private dcCompNegSC_SP As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CompNegTOT closes the three fields above it. C10CompNeg_PF, C10AltriCompNeg_PF and
        ''' CompNegativi are declared elsewhere and are not among its preceding parts.
        ''' </summary>
        Private dcCompNegTOT As Global.System.Data.DataColumn
        
        Private dcNumGGIta As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NumGGIta and NumGGEst have 99-suffixed relatives, NumGGCom99 and NumGGIta99, in the
        ''' block of 99 fields below. NumGGIta and NumGGIta99 are distinct columns.
        ''' </summary>
        Private dcNumGGEst As Global.System.Data.DataColumn
        
        Private dcC06SpeseMan As Global.System.Data.DataColumn
        
        Private dcC07AbPrinc As Global.System.Data.DataColumn
        
        Private dcC08C1093 As Global.System.Data.DataColumn
        
        Private dcC08C1094 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The C prefixes mix padded and unpadded numbers: C06, C07, C08, then C9 and C10. Sorted
        ''' as text, C10 comes before C9, so an alphabetical listing puts these out of their
        ''' declared order.
        ''' </summary>
        Private dcC9AttAgri_ENC As Global.System.Data.DataColumn
        
        Private dcC10CompNeg_PF As Global.System.Data.DataColumn
        
        Private dcIrapVirtuale10 As Global.System.Data.DataColumn
        
        Private dcDedCarbMan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DedCarb follows DedCarbMan, the same order used by the P_Sede and F52c5 twins.
        ''' </summary>
        Private dcDedCarb As Global.System.Data.DataColumn
        
        Private dcVarDivSucc99 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Eight fields from VarDivSucc99 to NumGGIta99 end in 99. They are single columns, not Cod
        ''' and Val pairs, so they do not belong to either variation list.
        ''' </summary>
        Private dcEntiFin99 As Global.System.Data.DataColumn
        
        Private dcRecFiscBeniMat99 As Global.System.Data.DataColumn
        
        Private dcRecFiscBeniNoMat99 As Global.System.Data.DataColumn
        
        Private dcRecFiscBeniGrat99 As Global.System.Data.DataColumn
        
        Private dcCreImp99 As Global.System.Data.DataColumn
        
        Private dcNumGGCom99 As Global.System.Data.DataColumn
        
        Private dcNumGGIta99 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decreasing variations use the same Cod then Val layout as the increasing ones. The set
        ''' of suffixes is not the same, though: 12, 14, 21 and several others appear only here. Do
        ''' not copy one list's suffixes onto the other.
        ''' </summary>
        Private dcVarDimCod01 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The decreasing list holds 55 Cod and Val pairs, or 110 fields. Of those suffixes, 27
        ''' also occur in the increasing list and 28 occur only here (12, 14, 21, 24, 25, 28, 31,
        ''' 32, 40, 50, 55, 60, 61, 75, 76, 77, 79, 80, 82, 83, 85, 86, 89, 91, 92, 93, 94 and 98).
        ''' </summary>
        Private dcVarDimVal01 As Global.System.Data.DataColumn
        
        Private dcVarDimCod03 As Global.System.Data.DataColumn
        
        Private dcVarDimVal03 As Global.System.Data.DataColumn
        
        Private dcVarDimCod04 As Global.System.Data.DataColumn
        
        Private dcVarDimVal04 As Global.System.Data.DataColumn
        
        Private dcVarDimCod05 As Global.System.Data.DataColumn
        
        Private dcVarDimVal05 As Global.System.Data.DataColumn
        
        Private dcVarDimCod06 As Global.System.Data.DataColumn
        
        Private dcVarDimVal06 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' After 06 the decreasing list jumps to 10. 07 and 09, which do have increasing pairs,
        ''' have none here.
        ''' </summary>
        Private dcVarDimCod10 As Global.System.Data.DataColumn
        
        Private dcVarDimVal10 As Global.System.Data.DataColumn
        
        Private dcVarDimCod12 As Global.System.Data.DataColumn
        
        Private dcVarDimVal12 As Global.System.Data.DataColumn
        
        Private dcVarDimCod14 As Global.System.Data.DataColumn
        
        Private dcVarDimVal14 As Global.System.Data.DataColumn
        
        Private dcVarDimCod15 As Global.System.Data.DataColumn
        
        Private dcVarDimVal15 As Global.System.Data.DataColumn
        
        Private dcVarDimCod21 As Global.System.Data.DataColumn
        
        Private dcVarDimVal21 As Global.System.Data.DataColumn
        
        Private dcVarDimCod24 As Global.System.Data.DataColumn
        
        Private dcVarDimVal24 As Global.System.Data.DataColumn
        
        Private dcVarDimCod25 As Global.System.Data.DataColumn
        
        Private dcVarDimVal25 As Global.System.Data.DataColumn
        
        Private dcVarDimCod28 As Global.System.Data.DataColumn
        
        Private dcVarDimVal28 As Global.System.Data.DataColumn
        
        Private dcVarDimCod29 As Global.System.Data.DataColumn
        
        Private dcVarDimVal29 As Global.System.Data.DataColumn
        
        Private dcVarDimCod31 As Global.System.Data.DataColumn
        
        Private dcVarDimVal31 As Global.System.Data.DataColumn
        
        Private dcVarDimCod32 As Global.System.Data.DataColumn
        
        Private dcVarDimVal32 As Global.System.Data.DataColumn
        
        Private dcVarDimCod33 As Global.System.Data.DataColumn
        
        Private dcVarDimVal33 As Global.System.Data.DataColumn
        
        Private dcVarDimCod34 As Global.System.Data.DataColumn
        
        Private dcVarDimVal34 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 40 follows 34 directly. The increasing list's 35 and 39 have no decreasing pairs.
        ''' </summary>
        Private dcVarDimCod40 As Global.System.Data.DataColumn
        
        Private dcVarDimVal40 As Global.System.Data.DataColumn
        
        Private dcVarDimCod41 As Global.System.Data.DataColumn
        
        Private dcVarDimVal41 As Global.System.Data.DataColumn
        
        Private dcVarDimCod43 As Global.System.Data.DataColumn
        
        Private dcVarDimVal43 As Global.System.Data.DataColumn
        
        Private dcVarDimCod44 As Global.System.Data.DataColumn
        
        Private dcVarDimVal44 As Global.System.Data.DataColumn
        
        Private dcVarDimCod47 As Global.System.Data.DataColumn
        
        Private dcVarDimVal47 As Global.System.Data.DataColumn
        
        Private dcVarDimCod50 As Global.System.Data.DataColumn
        
        Private dcVarDimVal50 As Global.System.Data.DataColumn
        
        Private dcVarDimCod53 As Global.System.Data.DataColumn
        
        Private dcVarDimVal53 As Global.System.Data.DataColumn
        
        Private dcVarDimCod55 As Global.System.Data.DataColumn
        
        Private dcVarDimVal55 As Global.System.Data.DataColumn
        
        Private dcVarDimCod56 As Global.System.Data.DataColumn
        
        Private dcVarDimVal56 As Global.System.Data.DataColumn
        
        Private dcVarDimCod57 As Global.System.Data.DataColumn
        
        Private dcVarDimVal57 As Global.System.Data.DataColumn
        
        Private dcVarDimCod58 As Global.System.Data.DataColumn
        
        Private dcVarDimVal58 As Global.System.Data.DataColumn
        
        Private dcVarDimCod59 As Global.System.Data.DataColumn
        
        Private dcVarDimVal59 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 60 and 61 appear only in the decreasing list. In the increasing list, 59 is followed
        ''' directly by 62.
        ''' </summary>
        Private dcVarDimCod60 As Global.System.Data.DataColumn
        
        Private dcVarDimVal60 As Global.System.Data.DataColumn
        
        Private dcVarDimCod61 As Global.System.Data.DataColumn
        
        Private dcVarDimVal61 As Global.System.Data.DataColumn
        
        Private dcVarDimCod62 As Global.System.Data.DataColumn
        
        Private dcVarDimVal62 As Global.System.Data.DataColumn
        
        Private dcVarDimCod63 As Global.System.Data.DataColumn
        
        Private dcVarDimVal63 As Global.System.Data.DataColumn
        
        Private dcVarDimCod66 As Global.System.Data.DataColumn
        
        Private dcVarDimVal66 As Global.System.Data.DataColumn
        
        Private dcVarDimCod67 As Global.System.Data.DataColumn
        
        Private dcVarDimVal67 As Global.System.Data.DataColumn
        
        Private dcVarDimCod68 As Global.System.Data.DataColumn
        
        Private dcVarDimVal68 As Global.System.Data.DataColumn
        
        Private dcVarDimCod69 As Global.System.Data.DataColumn
        
        Private dcVarDimVal69 As Global.System.Data.DataColumn
        
        Private dcVarDimCod71 As Global.System.Data.DataColumn
        
        Private dcVarDimVal71 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 75, 76, 77, 79 and 80 all lie above the increasing list's last suffix before 99, which
        ''' is 71. This stretch has no increasing counterparts at all.
        ''' </summary>
        Private dcVarDimCod75 As Global.System.Data.DataColumn
        
        Private dcVarDimVal75 As Global.System.Data.DataColumn
        
        Private dcVarDimCod76 As Global.System.Data.DataColumn
        
        Private dcVarDimVal76 As Global.System.Data.DataColumn
        
        Private dcVarDimCod77 As Global.System.Data.DataColumn
        
        Private dcVarDimVal77 As Global.System.Data.DataColumn
        
        Private dcVarDimCod79 As Global.System.Data.DataColumn
        
        Private dcVarDimVal79 As Global.System.Data.DataColumn
        
        Private dcVarDimCod80 As Global.System.Data.DataColumn
        
        Private dcVarDimVal80 As Global.System.Data.DataColumn
        
        Private dcVarDimCod82 As Global.System.Data.DataColumn
        
        Private dcVarDimVal82 As Global.System.Data.DataColumn
        
        Private dcVarDimCod83 As Global.System.Data.DataColumn
        
        Private dcVarDimVal83 As Global.System.Data.DataColumn
        
        Private dcVarDimCod85 As Global.System.Data.DataColumn
        
        Private dcVarDimVal85 As Global.System.Data.DataColumn
        
        Private dcVarDimCod86 As Global.System.Data.DataColumn
        
        Private dcVarDimVal86 As Global.System.Data.DataColumn
        
        Private dcVarDimCod89 As Global.System.Data.DataColumn
        
        Private dcVarDimVal89 As Global.System.Data.DataColumn
        
        Private dcVarDimCod91 As Global.System.Data.DataColumn
        
        Private dcVarDimVal91 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The run 91, 92, 93, 94 is consecutive. A new pair among them has no gap to fill, so any
        ''' additional suffix goes before 91 or after 94.
        ''' </summary>
        Private dcVarDimCod92 As Global.System.Data.DataColumn
        
        Private dcVarDimVal92 As Global.System.Data.DataColumn
        
        Private dcVarDimCod93 As Global.System.Data.DataColumn
        
        Private dcVarDimVal93 As Global.System.Data.DataColumn
        
        Private dcVarDimCod94 As Global.System.Data.DataColumn
        
        Private dcVarDimVal94 As Global.System.Data.DataColumn
        
        Private dcVarDimCod98 As Global.System.Data.DataColumn
        
        Private dcVarDimVal98 As Global.System.Data.DataColumn
        
        Private dcVarDimCod99 As Global.System.Data.DataColumn
        
        Private dcVarDimVal99 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Both totals follow the last decreasing pair. New decreasing pairs go above these two
        ''' lines.
        ''' </summary>
        Private dcAltreVarDimTOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' VarDimTOT follows AltreVarDimTOT, matching the order of the increasing totals.
        ''' </summary>
        Private dcVarDimTOT As Global.System.Data.DataColumn
        
        Private dcSommaAlg As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' S100_c2 is declared before S100_c1, unlike the other _c1 and _c2 pairs in this class.
        ''' Code that pairs fields by declaration order must not assume c1 comes first here.
        ''' </summary>
        Private dcS100_c2 As Global.System.Data.DataColumn
        
        Private dcS100_c1 As Global.System.Data.DataColumn
        
        Private dcReddPart_c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RedPartAltroMin sits inside the ReddPart run but is spelled with a single d.
        ''' ReddPartAltro, with two d's, is a separate field declared far below.
        ''' </summary>
        Private dcRedPartAltroMin As Global.System.Data.DataColumn
        
        Private dcReddPart_c2 As Global.System.Data.DataColumn
        
        Private dcReddPart_c3 As Global.System.Data.DataColumn
        
        Private dcReddPart_c3A As Global.System.Data.DataColumn
        
        Private dcReddPart_c3B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddPart_c3 is followed by three lettered variants, _c3A, _c3B and _c3C. ReddPartCPB
        ''' then precedes ReddPart_TOT, so the total has eight fields declared before it in this
        ''' run.
        ''' </summary>
        Private dcReddPart_c3C As Global.System.Data.DataColumn
        
        Private dcReddPartCPB As Global.System.Data.DataColumn
        
        Private dcReddPart_TOT As Global.System.Data.DataColumn
        
        Private dcPerdPart_c1 As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2 As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PerdPart_TOT closes PerdPart_c1, _c2 and _c2A, repeating the lettered-variant pattern of
        ''' ReddPart_c3 on a smaller scale.
        ''' </summary>
        Private dcPerdPart_TOT As Global.System.Data.DataColumn
        
        Private dcPerditeNoComp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddLordo_c2 has no _c1 partner among the declarations.
        ''' </summary>
        Private dcReddLordo_c2 As Global.System.Data.DataColumn
        
        Private dcErogLib_c1 As Global.System.Data.DataColumn
        
        Private dcErogLib_c2 As Global.System.Data.DataColumn
        
        Private dcProvEse_c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ErogLib and ProvEse each have _c1 and _c2 fields. Only the _c1 fields gain an Ires twin
        ''' further down.
        ''' </summary>
        Private dcProvEse_c2 As Global.System.Data.DataColumn
        
        Private dcReddito As Global.System.Data.DataColumn
        
        Private dcPerdTrasfLim As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PerdTrasfLim and PerdTrasfPiena have Ires twins below. Their total, PerdTrasf_TOT, and
        ''' its twin are declared much later, near ImuVersata.
        ''' </summary>
        Private dcPerdTrasfPiena As Global.System.Data.DataColumn
        
        Private dcACE_SP As Global.System.Data.DataColumn
        
        Private dcReddPerd_EncSpPf As Global.System.Data.DataColumn
        
        Private dcConiugaleReddEff As Global.System.Data.DataColumn
        
        Private dcConiugaleSoglCPB As Global.System.Data.DataColumn
        
        Private dcConiugalePerdCPB As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Of the four Coniugale fields, only ConiugalePF has an Ires twin. ReddEff, SoglCPB and
        ''' PerdCPB do not.
        ''' </summary>
        Private dcConiugalePF As Global.System.Data.DataColumn
        
        Private dcReddImpatriati As Global.System.Data.DataColumn
        
        Private dcReddImprPF As Global.System.Data.DataColumn
        
        Private dcConReddMin As Global.System.Data.DataColumn
        
        Private dcImprReddMin As Global.System.Data.DataColumn
        
        Private dcConPerdNoComp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddImpatriati, ReddImprPF, ConReddMin, ImprReddMin, ConPerdNoComp and ImpPerdNoComp all
        ''' have Ires twins, declared in the same relative order.
        ''' </summary>
        Private dcImpPerdNoComp As Global.System.Data.DataColumn
        
        Private dcReddTrustPN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RitNonUtil uses Non. The later RitNoUtil_Flag uses No, so the two names do not share a
        ''' common prefix.
        ''' </summary>
        Private dcRitNonUtil As Global.System.Data.DataColumn
        
        Private dcRendACE As Global.System.Data.DataColumn
        
        Private dcAV_CreFondC2 As Global.System.Data.DataColumn
        
        Private dcAV_CreEsteroC2 As Global.System.Data.DataColumn
        
        Private dcAV_CreAltriC2 As Global.System.Data.DataColumn
        
        Private dcAV_RitC2 As Global.System.Data.DataColumn
        
        Private dcAV_EccTrasC2 As Global.System.Data.DataColumn
        
        Private dcAV_AccTrasC2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The AV_ fields end in C2 with a capital C and no underscore, except AV_EccTrasTrust.
        ''' AV_ImpEstereC2, declared much later, belongs to the same naming family but not to this
        ''' block.
        ''' </summary>
        Private dcAV_EccTrasTrust As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each Ires field from here down to ImpPerdNoCompIres has a counterpart with the same
        ''' name, without the suffix, declared above. If one side of such a pair is changed, check
        ''' the other.
        ''' </summary>
        Private dcErogLib_c1Ires As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Counting from ErogLib_c1Ires to ImpPerdNoCompIres gives twelve twinned Ires fields.
        ''' ErogLib_c2 and ProvEse_c2 are left without twins.
        ''' </summary>
        Private dcProvEse_c1Ires As Global.System.Data.DataColumn
        
        Private dcPerdTrasfLimIres As Global.System.Data.DataColumn
        
        Private dcPerdTrasfPienaIres As Global.System.Data.DataColumn
        
        Private dcACE_SPIres As Global.System.Data.DataColumn
        
        Private dcConiugalePFIres As Global.System.Data.DataColumn
        
        Private dcReddImpatriatiIres As Global.System.Data.DataColumn
        
        Private dcReddImprPFIres As Global.System.Data.DataColumn
        
        Private dcConReddMinIres As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ConReddMinIres and ImprReddMinIres keep the same Con-then-Impr order as their unsuffixed
        ''' counterparts.
        ''' </summary>
        Private dcImprReddMinIres As Global.System.Data.DataColumn
        
        Private dcConPerdNoCompIres As Global.System.Data.DataColumn
        
        Private dcImpPerdNoCompIres As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike the Ires fields just above it, this one has no unsuffixed counterpart in this
        ''' class.
        ''' </summary>
        Private dcPerditePrecIres As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProvenienzaBil sits just ahead of the BILANCI_ block. It is distinct from dcProvenienza
        ''' near the top.
        ''' </summary>
        Private dcProvenienzaBil As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Summary balance-sheet figures use the BILANCI_ prefix. TotAttivo, TotPassivo and
        ''' Quadratura sit among them without that prefix, so a search by prefix alone misses them.
        ''' </summary>
        Private dcBILANCI_Ric85 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BILANCI_Ric85 is declared before BILANCI_Ric. The digit-suffixed field comes first here,
        ''' unlike the SpeDedParziale and SpeDedParziale75 pair, where the plain name leads.
        ''' </summary>
        Private dcBILANCI_Ric As Global.System.Data.DataColumn
        
        Private dcBILANCI_CostiDip As Global.System.Data.DataColumn
        
        Private dcBILANCI_Costi As Global.System.Data.DataColumn
        
        Private dcBILANCI_ImmImmat As Global.System.Data.DataColumn
        
        Private dcBILANCI_FdoAmmort As Global.System.Data.DataColumn
        
        Private dcBILANCI_ImmMat As Global.System.Data.DataColumn
        
        Private dcBILANCI_ImmFin As Global.System.Data.DataColumn
        
        Private dcBILANCI_Rimanenze As Global.System.Data.DataColumn
        
        Private dcBILANCI_CrClienti As Global.System.Data.DataColumn
        
        Private dcBILANCI_AltriCred As Global.System.Data.DataColumn
        
        Private dcBILANCI_AttFinNoImm As Global.System.Data.DataColumn
        
        Private dcBILANCI_DispLiq As Global.System.Data.DataColumn
        
        Private dcBILANCI_RatRiscAtt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TotAttivo follows fourteen BILANCI_ fields in the parts-then-total order.
        ''' </summary>
        Private dcTotAttivo As Global.System.Data.DataColumn
        
        Private dcBILANCI_PN_Iniz As Global.System.Data.DataColumn
        
        Private dcBILANCI_PN As Global.System.Data.DataColumn
        
        Private dcBILANCI_FdoRisc As Global.System.Data.DataColumn
        
        Private dcBILANCI_TFR As Global.System.Data.DataColumn
        
        Private dcBILANCI_DebEntro12 As Global.System.Data.DataColumn
        
        Private dcBILANCI_DebOltre12 As Global.System.Data.DataColumn
        
        Private dcBILANCI_DebFor As Global.System.Data.DataColumn
        
        Private dcBILANCI_AltriDeb As Global.System.Data.DataColumn
        
        Private dcBILANCI_RatRiscPass As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TotPassivo follows ten more BILANCI_ fields. BILANCI_PN_Tot, declared much further down
        ''' near DiffArrotondamento, is outside this block.
        ''' </summary>
        Private dcTotPassivo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Quadratura comes after both Tot fields and ends the balance-sheet block.
        ''' </summary>
        Private dcQuadratura As Global.System.Data.DataColumn
        
        Private dcF118_c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each F118 field is followed by a _DaRV variant of itself: F118_c1 then F118_c1_DaRV, and
        ''' F118_c2 then F118_c2_DaRV.
        ''' </summary>
        Private dcF118_c1_DaRV As Global.System.Data.DataColumn
        
        Private dcF118_c2 As Global.System.Data.DataColumn
        
        Private dcF118_c2_DaRV As Global.System.Data.DataColumn
        
        Private dcF120_NoCons As Global.System.Data.DataColumn
        
        Private dcF120_c1 As Global.System.Data.DataColumn
        
        Private dcF121_NoTras As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' F120 and F121 each have two fields. Their suffixes (NoCons and _c1, NoTras and Tras) do
        ''' not follow a shared pattern.
        ''' </summary>
        Private dcF121_Tras As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UnicoStp has a longer relative, UnicoStpRS, declared much later. Each holds its own
        ''' column.
        ''' </summary>
        Private dcUnicoStp As Global.System.Data.DataColumn
        
        Private dcC10AltriCompNeg_PF As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Dim_RidSommaAlgCoop shares the SommaAlg stem with dcSommaAlg but is declared far from
        ''' it.
        ''' </summary>
        Private dcDim_RidSommaAlgCoop As Global.System.Data.DataColumn
        
        Private dcFabbStrumImp_c2 As Global.System.Data.DataColumn
        
        Private dcFabbStrumImp_c4 As Global.System.Data.DataColumn
        
        Private dcAltriFabbImp_c2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Imp fields here use the even suffixes _c2 and _c4, while FabbStrumNum and
        ''' AltriFabbNum further down use _c1 and _c3. Only the two stems together cover c1 to c4.
        ''' </summary>
        Private dcAltriFabbImp_c4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The AgevTerr columns repeat as three numbered sets of five fields each (Tipo, Stato,
        ''' AnnDecor, AnnRich, Pr). A single total follows the third set. Adding a fourth set means
        ''' adding all five fields.
        ''' </summary>
        Private dcAgevTerrTipo_1 As Global.System.Data.DataColumn
        
        Private dcAgevTerrStato_1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each AgevTerr set keeps the order Tipo, Stato, AnnDecor, AnnRich, Pr. A new set should
        ''' repeat that order exactly.
        ''' </summary>
        Private dcAgevTerrAnnDecor_1 As Global.System.Data.DataColumn
        
        Private dcAgevTerrAnnRich_1 As Global.System.Data.DataColumn
        
        Private dcAgevTerrPr_1 As Global.System.Data.DataColumn
        
        Private dcAgevTerrTipo_2 As Global.System.Data.DataColumn
        
        Private dcAgevTerrStato_2 As Global.System.Data.DataColumn
        
        Private dcAgevTerrAnnDecor_2 As Global.System.Data.DataColumn
        
        Private dcAgevTerrAnnRich_2 As Global.System.Data.DataColumn
        
        Private dcAgevTerrPr_2 As Global.System.Data.DataColumn
        
        Private dcAgevTerrTipo_3 As Global.System.Data.DataColumn
        
        Private dcAgevTerrStato_3 As Global.System.Data.DataColumn
        
        Private dcAgevTerrAnnDecor_3 As Global.System.Data.DataColumn
        
        Private dcAgevTerrAnnRich_3 As Global.System.Data.DataColumn
        
        Private dcAgevTerrPr_3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AgevTerrTotReddito closes the three sets. The per-set AvegTerrReddito fields, declared
        ''' later, are spelled Aveg rather than Agev, so a search for AgevTerr misses them.
        ''' </summary>
        Private dcAgevTerrTotReddito As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RicProv_S24 through RisConOrigine_S47 put the S number at the end of the name. This
        ''' differs from the S2c1 grid, where it is at the start, and from the S37 block, which uses
        ''' it as a prefix.
        ''' </summary>
        Private dcRicProv_S24 As Global.System.Data.DataColumn
        
        Private dcRicProvAttIst_S25 As Global.System.Data.DataColumn
        
        Private dcSpeseCompNeg_S26 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The suffixes jump from S26 to S44. S44 through S47 then run consecutively.
        ''' </summary>
        Private dcRisAnteTrasf_S44 As Global.System.Data.DataColumn
        
        Private dcRisDivCopPerd_S45 As Global.System.Data.DataColumn
        
        Private dcRisSenzaOrigine_S46 As Global.System.Data.DataColumn
        
        Private dcRisConOrigine_S47 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Six NumMod fields are spread through the class: NumModAccCeduto, NumModUtiliEst,
        ''' NumModImpFam, NumModSocAgr, NumModErrCont and NumModECred. They are not declared as a
        ''' group.
        ''' </summary>
        Private dcNumModAccCeduto As Global.System.Data.DataColumn
        
        Private dcTotAccontoCeduto As Global.System.Data.DataColumn
        
        Private dcSpNewCostEsPrec As Global.System.Data.DataColumn
        
        Private dcSpNewCostEsCorr As Global.System.Data.DataColumn
        
        Private dcSpNewCostImpDed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four SpNewCost fields run EsPrec, EsCorr, ImpDed, Residuo. New fields in this family
        ''' would be inserted within this run.
        ''' </summary>
        Private dcSpNewCostResiduo As Global.System.Data.DataColumn
        
        Private dcNumModUtiliEst As Global.System.Data.DataColumn
        
        Private dcTotUtiliDistribuiti As Global.System.Data.DataColumn
        
        Private dcTotCredRedditi As Global.System.Data.DataColumn
        
        Private dcTotCredReddPN As Global.System.Data.DataColumn
        
        Private dcTotCredUtiliDist As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four TotCred fields alternate between a Redditi or Utili form and its PN form, each
        ''' pair declared together.
        ''' </summary>
        Private dcTotCredUtiliPN As Global.System.Data.DataColumn
        
        Private dcPossessoDoc As Global.System.Data.DataColumn
        
        Private dcTipoContrattoA As Global.System.Data.DataColumn
        
        Private dcTipoContrattoB As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TipoContratto is split into three lettered fields, A, B and C, rather than one column
        ''' holding a letter.
        ''' </summary>
        Private dcTipoContrattoC As Global.System.Data.DataColumn
        
        Private dcCompPositivi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CompPositivi and CompNegativi are declared as a pair, separate from CompNegTOT and the
        ''' CompPos_ fields.
        ''' </summary>
        Private dcCompNegativi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Like PerditePrecIres, this Ires field has no unsuffixed counterpart in this class.
        ''' </summary>
        Private dcPerdNoCompPNIres As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AvegTerrReddito_1 to _3 match the three AgevTerr sets by number, but they are spelled
        ''' Aveg and declared far from those sets.
        ''' </summary>
        Private dcAvegTerrReddito_1 As Global.System.Data.DataColumn
        
        Private dcAvegTerrReddito_2 As Global.System.Data.DataColumn
        
        Private dcAvegTerrReddito_3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddPartAltro is outside the ReddPart block and unrelated to RedPartAltroMin, which has
        ''' one d.
        ''' </summary>
        Private dcReddPartAltro As Global.System.Data.DataColumn
        
        Private dcTotOnPas As Global.System.Data.DataColumn
        
        Private dcTotRicComp As Global.System.Data.DataColumn
        
        Private dcTotRicNoTas As Global.System.Data.DataColumn
        
        Private dcRappDed As Global.System.Data.DataColumn
        
        Private dcTotOnPasDed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TotOnPas is followed by two variants, TotOnPasDed and TotOnPasInd, with RappDed and the
        ''' TotRic fields between them.
        ''' </summary>
        Private dcTotOnPasInd As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FlagCod03 contains Cod03 but is not part of the Cod and Val pairs. Loops or searches
        ''' keyed on Cod plus digits would also pick up this field.
        ''' </summary>
        Private dcFlagCod03 As Global.System.Data.DataColumn
        
        Private dcRipToQ29 As Global.System.Data.DataColumn
        
        Private dcRipToQ30 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RipToQ29, RipToQ30 and RipToQ31 are consecutive. Any further RipToQ field continues the
        ''' numbering after 31.
        ''' </summary>
        Private dcRipToQ31 As Global.System.Data.DataColumn
        
        Private dcFlagExArt118e123 As Global.System.Data.DataColumn
        
        Private dcFlagArt96 As Global.System.Data.DataColumn
        
        Private dcFabbStrumNum_c1 As Global.System.Data.DataColumn
        
        Private dcFabbStrumNum_c3 As Global.System.Data.DataColumn
        
        Private dcAltriFabbNum_c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FabbStrumNum and AltriFabbNum use the odd suffixes _c1 and _c3, complementing the
        ''' even-suffixed Imp fields declared earlier.
        ''' </summary>
        Private dcAltriFabbNum_c3 As Global.System.Data.DataColumn
        
        Private dcDatCessAtt As Global.System.Data.DataColumn
        
        Private dcF49DiCui As Global.System.Data.DataColumn
        
        Private dcF49Bar As Global.System.Data.DataColumn
        
        Private dcF52c5Man As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' F52c5Man comes before F52c5, the same Man-first order used by P_SedeMan and DedCarbMan.
        ''' </summary>
        Private dcF52c5 As Global.System.Data.DataColumn
        
        Private dcNumModImpFam As Global.System.Data.DataColumn
        
        Private dcRitNoUtil_Flag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PerdNoCompIlliImpr has the same opening as PerdNoCompPNIres but is not its twin. Neither
        ''' name is the other with a suffix removed.
        ''' </summary>
        Private dcPerdNoCompIlliImpr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The IAS columns come in _c1 and _c2 pairs, each pair declared on consecutive fields.
        ''' </summary>
        Private dcIASImmobili_c1 As Global.System.Data.DataColumn
        
        Private dcIASImmobili_c2 As Global.System.Data.DataColumn
        
        Private dcIASAttiImmat_c1 As Global.System.Data.DataColumn
        
        Private dcIASAttiImmat_c2 As Global.System.Data.DataColumn
        
        Private dcIASAltreAtt_c1 As Global.System.Data.DataColumn
        
        Private dcIASAltreAtt_c2 As Global.System.Data.DataColumn
        
        Private dcIASPartec_c1 As Global.System.Data.DataColumn
        
        Private dcIASPartec_c2 As Global.System.Data.DataColumn
        
        Private dcIASAltreAttFin_c1 As Global.System.Data.DataColumn
        
        Private dcIASAltreAttFin_c2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IASImpDiff_c1 and _c2 share a stem with ImpDiff_c1 and _c2 declared further down. They
        ''' are four distinct columns.
        ''' </summary>
        Private dcIASImpDiff_c1 As Global.System.Data.DataColumn
        
        Private dcIASImpDiff_c2 As Global.System.Data.DataColumn
        
        Private dcIASInvImm_c1 As Global.System.Data.DataColumn
        
        Private dcIASInvImm_c2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IASRim_c1 and _c2 are separate from the single dcRim field near the top.
        ''' </summary>
        Private dcIASRim_c1 As Global.System.Data.DataColumn
        
        Private dcIASRim_c2 As Global.System.Data.DataColumn
        
        Private dcIASCrediti_c1 As Global.System.Data.DataColumn
        
        Private dcIASCrediti_c2 As Global.System.Data.DataColumn
        
        Private dcIASAttFin_c1 As Global.System.Data.DataColumn
        
        Private dcIASAttFin_c2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From here on, most figures are split into _c1 and _c2 columns. CapSociale and Fondi also
        ''' have _c3 and _c4 columns.
        ''' </summary>
        Private dcFondiLiq_c1 As Global.System.Data.DataColumn
        
        Private dcFondiLiq_c2 As Global.System.Data.DataColumn
        
        Private dcLavCorso_c1 As Global.System.Data.DataColumn
        
        Private dcLavCorso_c2 As Global.System.Data.DataColumn
        
        Private dcCapSociale_c1 As Global.System.Data.DataColumn
        
        Private dcCapSociale_c2 As Global.System.Data.DataColumn
        
        Private dcCapSociale_c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CapSociale runs _c1 to _c4 in order, and Fondi further down does the same.
        ''' </summary>
        Private dcCapSociale_c4 As Global.System.Data.DataColumn
        
        Private dcRiserve_c1 As Global.System.Data.DataColumn
        
        Private dcRiserve_c2 As Global.System.Data.DataColumn
        
        Private dcUtiliEsPrec_c1 As Global.System.Data.DataColumn
        
        Private dcUtiliEsPrec_c2 As Global.System.Data.DataColumn
        
        Private dcUtiliEs_c1 As Global.System.Data.DataColumn
        
        Private dcUtiliEs_c2 As Global.System.Data.DataColumn
        
        Private dcFinObblig_c1 As Global.System.Data.DataColumn
        
        Private dcFinObblig_c2 As Global.System.Data.DataColumn
        
        Private dcBanche_c1 As Global.System.Data.DataColumn
        
        Private dcBanche_c2 As Global.System.Data.DataColumn
        
        Private dcAltrePass_c1 As Global.System.Data.DataColumn
        
        Private dcAltrePass_c2 As Global.System.Data.DataColumn
        
        Private dcImpDiff_c1 As Global.System.Data.DataColumn
        
        Private dcImpDiff_c2 As Global.System.Data.DataColumn
        
        Private dcFondi_c1 As Global.System.Data.DataColumn
        
        Private dcFondi_c2 As Global.System.Data.DataColumn
        
        Private dcFondi_c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fondi_c4 ends the second four-column set. Debiti on the next line returns to the _c1 and
        ''' _c2 form.
        ''' </summary>
        Private dcFondi_c4 As Global.System.Data.DataColumn
        
        Private dcDebiti_c1 As Global.System.Data.DataColumn
        
        Private dcDebiti_c2 As Global.System.Data.DataColumn
        
        Private dcFinanz_c1 As Global.System.Data.DataColumn
        
        Private dcFinanz_c2 As Global.System.Data.DataColumn
        
        Private dcAnticipi_c1 As Global.System.Data.DataColumn
        
        Private dcAnticipi_c2 As Global.System.Data.DataColumn
        
        Private dcPassivita_c1 As Global.System.Data.DataColumn
        
        Private dcPassivita_c2 As Global.System.Data.DataColumn
        
        Private dcRicavi As Global.System.Data.DataColumn
        
        Private dcAltriRic As Global.System.Data.DataColumn
        
        Private dcVarRimanenze As Global.System.Data.DataColumn
        
        Private dcMateriePrime As Global.System.Data.DataColumn
        
        Private dcCostiDip As Global.System.Data.DataColumn
        
        Private dcSvalAmm As Global.System.Data.DataColumn
        
        Private dcAltriCosti As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CostiTot writes Tot in mixed case. Visual Basic ignores case in identifiers, but
        ''' case-sensitive text searches for TOT will miss it.
        ''' </summary>
        Private dcCostiTot As Global.System.Data.DataColumn
        
        Private dcRicaviDest As Global.System.Data.DataColumn
        
        Private dcCostiDest As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UtLordo is distinct from UtileLordo near the top, even though the stems are close.
        ''' </summary>
        Private dcUtLordo As Global.System.Data.DataColumn
        
        Private dcAltriRicaviDest As Global.System.Data.DataColumn
        
        Private dcCostiDistrib As Global.System.Data.DataColumn
        
        Private dcCostiAmm As Global.System.Data.DataColumn
        
        Private dcAltriCostiOp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RisGestOp has a longer namesake, RisGestOperativa, declared further down. They are two
        ''' columns.
        ''' </summary>
        Private dcRisGestOp As Global.System.Data.DataColumn
        
        Private dcProvFinanz As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These twelve fields form a grid of three S-rows by four c-columns. Keep all four columns
        ''' for any row that is added.
        ''' </summary>
        Private dcS2c1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The grid starts at S2. There are no S1 fields in it.
        ''' </summary>
        Private dcS2c2 As Global.System.Data.DataColumn
        
        Private dcS2c3 As Global.System.Data.DataColumn
        
        Private dcS2c4 As Global.System.Data.DataColumn
        
        Private dcS3c1 As Global.System.Data.DataColumn
        
        Private dcS3c2 As Global.System.Data.DataColumn
        
        Private dcS3c3 As Global.System.Data.DataColumn
        
        Private dcS3c4 As Global.System.Data.DataColumn
        
        Private dcS4c1 As Global.System.Data.DataColumn
        
        Private dcS4c2 As Global.System.Data.DataColumn
        
        Private dcS4c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' S4c4 ends the grid. NumModSocAgr on the next line is outside it.
        ''' </summary>
        Private dcS4c4 As Global.System.Data.DataColumn
        
        Private dcNumModSocAgr As Global.System.Data.DataColumn
        
        Private dcTerrFabbr_Flag As Global.System.Data.DataColumn
        
        Private dcUnicoStpRS As Global.System.Data.DataColumn
        
        Private dcImuVersata As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RisGestOperativa is separate from RisGestOp declared earlier.
        ''' </summary>
        Private dcRisGestOperativa As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This total has an Ires twin on the next line, matching the PerdTrasfLim and
        ''' PerdTrasfPiena pairs declared earlier.
        ''' </summary>
        Private dcPerdTrasf_TOT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PerdTrasf_TOTIres puts Ires after _TOT, matching how PerdTrasfLimIres and
        ''' PerdTrasfPienaIres append Ires to their base names.
        ''' </summary>
        Private dcPerdTrasf_TOTIres As Global.System.Data.DataColumn
        
        Private dcProvNoCompAltro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProvNoCompAltro and ProvNoCompDaRQ share a stem with ProvNoCompUnico declared earlier.
        ''' The three are not declared together.
        ''' </summary>
        Private dcProvNoCompDaRQ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NumAttiDisp and Minusvalenze alternate with a shared suffix from _1 to _3. Each count is
        ''' paired with the value that follows it.
        ''' </summary>
        Private dcNumAttiDisp_1 As Global.System.Data.DataColumn
        
        Private dcMinusvalenze_1 As Global.System.Data.DataColumn
        
        Private dcNumAttiDisp_2 As Global.System.Data.DataColumn
        
        Private dcMinusvalenze_2 As Global.System.Data.DataColumn
        
        Private dcNumAttiDisp_3 As Global.System.Data.DataColumn
        
        Private dcMinusvalenze_3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Dividendi_4 continues the numbering after _3, but there is no NumAttiDisp_4 or
        ''' Minusvalenze_4. It stands alone.
        ''' </summary>
        Private dcDividendi_4 As Global.System.Data.DataColumn
        
        Private dcVarCriteriVal As Global.System.Data.DataColumn
        
        Private dcNumModErrCont As Global.System.Data.DataColumn
        
        Private dcRendNozionale As Global.System.Data.DataColumn
        
        Private dcDiffArrotondamento As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BILANCI_PN_Tot has the BILANCI_ prefix but is declared here, outside the BILANCI_ block.
        ''' A scan of that block alone misses it.
        ''' </summary>
        Private dcBILANCI_PN_Tot As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RisSinistriPerPrec is separate from the RisSinistri trio declared earlier.
        ''' </summary>
        Private dcRisSinistriPerPrec As Global.System.Data.DataColumn
        
        Private dcCorrIVA As Global.System.Data.DataColumn
        
        Private dcReddEsenteZFU As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddEsenteZFU and ReddZFUDicuiColl place ZFU at different points in their names.
        ''' </summary>
        Private dcReddZFUDicuiColl As Global.System.Data.DataColumn
        
        Private dcFontiRinno As Global.System.Data.DataColumn
        
        Private dcRegForfSucc As Global.System.Data.DataColumn
        
        Private dcFlagAmmInded As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AltriAmmoInded uses the Ammo stem, while FlagAmmInded above uses Amm.
        ''' </summary>
        Private dcAltriAmmoInded As Global.System.Data.DataColumn
        
        Private dcPlusvPartEs_DivSucc As Global.System.Data.DataColumn
        
        Private dcPlusvPartEs_BlackLis As Global.System.Data.DataColumn
        
        Private dcDivEsclusi_DivSucc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DivEsclusi_BlackList ends in t, while PlusvPartEs_BlackLis two lines up does not. Build
        ''' each name exactly as declared.
        ''' </summary>
        Private dcDivEsclusi_BlackList As Global.System.Data.DataColumn
        
        Private dcFlagDedArt66c5 As Global.System.Data.DataColumn
        
        Private dcDedForfAut As Global.System.Data.DataColumn
        
        Private dcFlagDedRegione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FlagDedRegione and DedAutoRegione form a flag-then-value pair, like FlagDedArt66c5 and
        ''' DedForfAut above.
        ''' </summary>
        Private dcDedAutoRegione As Global.System.Data.DataColumn
        
        Private dcAV_ImpEstereC2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NumModECred is the last of the six NumMod fields.
        ''' </summary>
        Private dcNumModECred As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The F130 Periodo columns are declared in descending order, from Periodo5 down to
        ''' Periodo1, not ascending.
        ''' </summary>
        Private dcF130_Art167 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CodIdEst and CodEst both carry Est. S37CodEst further down is a separate column.
        ''' </summary>
        Private dcF130_CodIdEst As Global.System.Data.DataColumn
        
        Private dcF130_CodEst As Global.System.Data.DataColumn
        
        Private dcF130_Periodo5 As Global.System.Data.DataColumn
        
        Private dcF130_Periodo4 As Global.System.Data.DataColumn
        
        Private dcF130_Periodo3 As Global.System.Data.DataColumn
        
        Private dcF130_Periodo2 As Global.System.Data.DataColumn
        
        Private dcF130_Periodo1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' F130_PerdNetta has a Res variant, F130_PerdNettaRes, two lines down. F130_ReddImp sits
        ''' between them.
        ''' </summary>
        Private dcF130_PerdNetta As Global.System.Data.DataColumn
        
        Private dcF130_ReddImp As Global.System.Data.DataColumn
        
        Private dcF130_PerdNettaRes As Global.System.Data.DataColumn
        
        Private dcSinistri_c2 As Global.System.Data.DataColumn
        
        Private dcRisTecniche_c3 As Global.System.Data.DataColumn
        
        Private dcUtiPar As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c2 As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PerditeComp has _c2, _c3 and _c4 fields but no _c1.
        ''' </summary>
        Private dcPerditeComp_c4 As Global.System.Data.DataColumn
        
        Private dcReddito_ENC_PF As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReddEstero is the last field before the S37 block.
        ''' </summary>
        Private dcReddEstero As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Columns prefixed S37 are declared together as one block. New S37 fields belong inside
        ''' it.
        ''' </summary>
        Private dcS37IncrCap As Global.System.Data.DataColumn
        
        Private dcS37DecrCap As Global.System.Data.DataColumn
        
        Private dcS37Rid As Global.System.Data.DataColumn
        
        Private dcS37Diff As Global.System.Data.DataColumn
        
        Private dcS37PatrNetto As Global.System.Data.DataColumn
        
        Private dcS37MinImp As Global.System.Data.DataColumn
        
        Private dcS37Rend As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' S37EccRiportata and S37EccRip, a few lines down, are two separate columns. The shorter
        ''' name is not an abbreviation that maps to the longer field in code.
        ''' </summary>
        Private dcS37EccRiportata As Global.System.Data.DataColumn
        
        Private dcS37RendTot As Global.System.Data.DataColumn
        
        Private dcS37RendUt As Global.System.Data.DataColumn
        
        Private dcS37EccRip As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' S37CodEst closes the S37 block.
        ''' </summary>
        Private dcS37CodEst As Global.System.Data.DataColumn
        
        Private dcAgevACE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ErogLib_c2_Flag pairs by name with ErogLib_c2 declared much earlier.
        ''' </summary>
        Private dcErogLib_c2_Flag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Sys_ columns are declared last, after all form figures. New form fields go above
        ''' them.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sys_Identity sits between Sys_NumArc and Sys_NumDic. The three Sys_ fields are the last
        ''' declarations in the table class.
        ''' </summary>
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sys_NumDic is the final field.
        ''' </summary>
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
    End Class
    


End Class

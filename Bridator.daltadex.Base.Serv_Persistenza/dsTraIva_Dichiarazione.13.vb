' Declares part of a typed dataset built on DataSetBase. Its nested _IVA_088DataTable derives from
' DataTableBase, is marked so the debugger steps over its code, and holds several hundred private
' DataColumn references arranged in name families. The parameterless constructor names the table
' IVA_088, calls InitClass, and then sets the database name, year string, schema, update-order
' value and program namespace on the base. The constructor that takes a DataTable uses only that
' table's name, sets the same five base values, and does not call InitClass. Both constructors
' must keep those five assignments identical so that either construction path gives the same base
' configuration.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <System.Diagnostics.DebuggerStepThrough>
    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field in this list is a private DataColumn reference, so only code inside
        ''' _IVA_088DataTable can reach it, and renaming or removing one affects only that nested
        ''' class. Each is a reference-type field that starts as Nothing, and neither constructor in
        ''' this file assigns any of them, so reading one before it is set yields Nothing.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a trio. Later declarations reuse the
        ''' Var_Data/Var_Ora prefixes with a suffix (Contab, F24, AntiE), and each such variant is a
        ''' separate column, not an alias of these.
        ''' </summary>
        Private dcVar_Data As System.Data.DataColumn
        Private dcVar_Ora As System.Data.DataColumn
        Private dcVar_SiglaOp As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcPronSta As System.Data.DataColumn
        Private dcMessaggi As System.Data.DataColumn
        Private dcEseguiMes As System.Data.DataColumn
        Private dcDaCalcolare As System.Data.DataColumn
        ''' <summary>
        ''' The Rich family runs from here to RichP with the suffixes A, A_S3A, C, D, E, F, F_S1,
        ''' F_S2, F_S6, H, J, K, VM, VN, L, O, S, V, W, Comp, T, VG and P. The Comp family that
        ''' follows has exactly the same list. The Q member of each family is declared apart from
        ''' it, further down, as RichQ and CompQ.
        ''' </summary>
        Private dcRichA As System.Data.DataColumn
        Private dcRichA_S3A As System.Data.DataColumn
        Private dcRichC As System.Data.DataColumn
        Private dcRichD As System.Data.DataColumn
        Private dcRichE As System.Data.DataColumn
        Private dcRichF As System.Data.DataColumn
        Private dcRichF_S1 As System.Data.DataColumn
        Private dcRichF_S2 As System.Data.DataColumn
        Private dcRichF_S6 As System.Data.DataColumn
        Private dcRichH As System.Data.DataColumn
        Private dcRichJ As System.Data.DataColumn
        Private dcRichK As System.Data.DataColumn
        Private dcRichVM As System.Data.DataColumn
        Private dcRichVN As System.Data.DataColumn
        Private dcRichL As System.Data.DataColumn
        Private dcRichO As System.Data.DataColumn
        Private dcRichS As System.Data.DataColumn
        Private dcRichV As System.Data.DataColumn
        Private dcRichW As System.Data.DataColumn
        Private dcRichComp As System.Data.DataColumn
        Private dcRichT As System.Data.DataColumn
        Private dcRichVG As System.Data.DataColumn
        Private dcRichP As System.Data.DataColumn
        ''' <summary>
        ''' Comp mirrors Rich suffix for suffix, including VM, VN and VG, which the Stp and C_Old
        ''' families below do not have. These four parallel families are not identical, so compare
        ''' all four lists when adding or removing a suffix in any of them.
        ''' </summary>
        Private dcCompA As System.Data.DataColumn
        Private dcCompA_S3A As System.Data.DataColumn
        Private dcCompC As System.Data.DataColumn
        Private dcCompD As System.Data.DataColumn
        Private dcCompE As System.Data.DataColumn
        Private dcCompF As System.Data.DataColumn
        Private dcCompF_S1 As System.Data.DataColumn
        Private dcCompF_S2 As System.Data.DataColumn
        Private dcCompF_S6 As System.Data.DataColumn
        Private dcCompH As System.Data.DataColumn
        Private dcCompJ As System.Data.DataColumn
        Private dcCompK As System.Data.DataColumn
        Private dcCompVM As System.Data.DataColumn
        Private dcCompVN As System.Data.DataColumn
        Private dcCompL As System.Data.DataColumn
        Private dcCompO As System.Data.DataColumn
        Private dcCompS As System.Data.DataColumn
        Private dcCompV As System.Data.DataColumn
        Private dcCompW As System.Data.DataColumn
        Private dcCompComp As System.Data.DataColumn
        Private dcCompT As System.Data.DataColumn
        Private dcCompVG As System.Data.DataColumn
        Private dcCompP As System.Data.DataColumn
        ''' <summary>
        ''' The Comp_V family uses V-prefixed two-letter suffixes instead of the single letters
        ''' above. Its order is not alphabetical: VN comes before VL and VM, and VX comes after VZ.
        ''' Look these fields up by name, not by position. Comp_VQ is declared apart from this
        ''' block.
        ''' </summary>
        Private dcComp_VA As System.Data.DataColumn
        Private dcComp_VC As System.Data.DataColumn
        Private dcComp_VD As System.Data.DataColumn
        Private dcComp_VE As System.Data.DataColumn
        Private dcComp_VF As System.Data.DataColumn
        Private dcComp_VG As System.Data.DataColumn
        Private dcComp_VH As System.Data.DataColumn
        Private dcComp_VJ As System.Data.DataColumn
        Private dcComp_VK As System.Data.DataColumn
        Private dcComp_VN As System.Data.DataColumn
        Private dcComp_VL As System.Data.DataColumn
        Private dcComp_VM As System.Data.DataColumn
        Private dcComp_VO As System.Data.DataColumn
        Private dcComp_VR As System.Data.DataColumn
        Private dcComp_VS As System.Data.DataColumn
        Private dcComp_VV As System.Data.DataColumn
        Private dcComp_VW As System.Data.DataColumn
        Private dcComp_VY As System.Data.DataColumn
        Private dcComp_VZ As System.Data.DataColumn
        Private dcComp_VX As System.Data.DataColumn
        Private dcComp_VT As System.Data.DataColumn
        Private dcComp_VP As System.Data.DataColumn
        ''' <summary>
        ''' Only four letters, A, E, F and K, have an _Int variant of the Comp columns; every other
        ''' suffix has none.
        ''' </summary>
        Private dcCompA_Int As System.Data.DataColumn
        Private dcCompE_Int As System.Data.DataColumn
        Private dcCompF_Int As System.Data.DataColumn
        Private dcCompK_Int As System.Data.DataColumn
        ''' <summary>
        ''' TotModIva and the Num columns are all separate fields. NumD1 and NumD2 sit beside
        ''' NumDTot, and NumVG sits beside NumVG_1 and NumVG_2, but nothing in these declarations
        ''' ties a total to its parts. NumVQ is declared apart further down.
        ''' </summary>
        Private dcTotModIva As System.Data.DataColumn
        Private dcNumPrivacy As System.Data.DataColumn
        Private dcNum26PR As System.Data.DataColumn
        Private dcNumDistS As System.Data.DataColumn
        Private dcNumATot As System.Data.DataColumn
        Private dcNumD1 As System.Data.DataColumn
        Private dcNumD2 As System.Data.DataColumn
        Private dcNumDTot As System.Data.DataColumn
        Private dcNumProF As System.Data.DataColumn
        Private dcNumModBase As System.Data.DataColumn
        Private dcNumModAgg As System.Data.DataColumn
        Private dcNumN As System.Data.DataColumn
        Private dcNumVG_1 As System.Data.DataColumn
        Private dcNumVG_2 As System.Data.DataColumn
        Private dcNumVG As System.Data.DataColumn
        Private dcNumVP As System.Data.DataColumn
        Private dcVarRegime As System.Data.DataColumn
        Private dcVersTrimMen As System.Data.DataColumn
        Private dcRicalcolo As System.Data.DataColumn
        Private dcTipoStampa As System.Data.DataColumn
        Private dcDisplaySt As System.Data.DataColumn
        ''' <summary>
        ''' DatVarOmn is separated from its partner OraVarOmn, which is declared later after
        ''' OraVarVA, so a search for one of the pair will not land next to the other.
        ''' </summary>
        Private dcDatVarOmn As System.Data.DataColumn
        Private dcVistoConf As System.Data.DataColumn
        ''' <summary>
        ''' DichPrinc is followed by twenty numbered columns, DichColl1 through DichColl20. There is
        ''' no DichColl0 and no DichColl21, so code that builds these names from a number must keep
        ''' the number between 1 and 20.
        ''' </summary>
        Private dcDichPrinc As System.Data.DataColumn
        Private dcDichColl1 As System.Data.DataColumn
        Private dcDichColl2 As System.Data.DataColumn
        Private dcDichColl3 As System.Data.DataColumn
        Private dcDichColl4 As System.Data.DataColumn
        Private dcDichColl5 As System.Data.DataColumn
        Private dcDichColl6 As System.Data.DataColumn
        Private dcDichColl7 As System.Data.DataColumn
        Private dcDichColl8 As System.Data.DataColumn
        Private dcDichColl9 As System.Data.DataColumn
        Private dcDichColl10 As System.Data.DataColumn
        Private dcDichColl11 As System.Data.DataColumn
        Private dcDichColl12 As System.Data.DataColumn
        Private dcDichColl13 As System.Data.DataColumn
        Private dcDichColl14 As System.Data.DataColumn
        Private dcDichColl15 As System.Data.DataColumn
        Private dcDichColl16 As System.Data.DataColumn
        Private dcDichColl17 As System.Data.DataColumn
        Private dcDichColl18 As System.Data.DataColumn
        Private dcDichColl19 As System.Data.DataColumn
        Private dcDichColl20 As System.Data.DataColumn
        Private dcDicGiaTras As System.Data.DataColumn
        ''' <summary>
        ''' ProtTel/ProgrTel and ProtAnn/ProgrAnn are two parallel pairs that differ only by their
        ''' Tel and Ann suffixes.
        ''' </summary>
        Private dcProtTel As System.Data.DataColumn
        Private dcProgrTel As System.Data.DataColumn
        Private dcProtAnn As System.Data.DataColumn
        Private dcProgrAnn As System.Data.DataColumn
        Private dcDicErr As System.Data.DataColumn
        Private dcTipoPred As System.Data.DataColumn
        Private dcProsp26PR As System.Data.DataColumn
        Private dcNumQuaInter As System.Data.DataColumn
        Private dcCertifTrib As System.Data.DataColumn
        Private dcGestF24 As System.Data.DataColumn
        ''' <summary>
        ''' DatVarVA/OraVarVA is one of many Dat/Ora pairs that share a suffix. Most such pairs are
        ''' declared next to each other; the Omn pair is the exception noted above.
        ''' </summary>
        Private dcDatVarVA As System.Data.DataColumn
        Private dcOraVarVA As System.Data.DataColumn
        Private dcOraVarOmn As System.Data.DataColumn
        Private dcVar_DataContab As System.Data.DataColumn
        Private dcVar_OraContab As System.Data.DataColumn
        Private dcAvvTelInt As System.Data.DataColumn
        Private dcRicAvvTel As System.Data.DataColumn
        Private dcBlackOut As System.Data.DataColumn
        Private dcAvvAltTelInt As System.Data.DataColumn
        Private dcRicAltAvvTel As System.Data.DataColumn
        ''' <summary>
        ''' This ChkLst_ run gives each topic three columns with the suffixes Yes, No and UnNec. The
        ''' exception is VI, whose third column is named VINec. Code that builds names by appending
        ''' UnNec to a topic would therefore find ChkLst_LettUnNec but not ChkLst_VIUnNec.
        ''' </summary>
        Private dcChkLst_LettYes As System.Data.DataColumn
        Private dcChkLst_LettNo As System.Data.DataColumn
        Private dcChkLst_LettUnNec As System.Data.DataColumn
        Private dcChkLst_DocYes As System.Data.DataColumn
        Private dcChkLst_DocNo As System.Data.DataColumn
        Private dcChkLst_DocUnNec As System.Data.DataColumn
        Private dcChkLst_ConvYes As System.Data.DataColumn
        Private dcChkLst_ConvNo As System.Data.DataColumn
        Private dcChkLst_ConvUnNec As System.Data.DataColumn
        Private dcChkLst_AnagYes As System.Data.DataColumn
        Private dcChkLst_AnagNo As System.Data.DataColumn
        Private dcChkLst_AnagUnNec As System.Data.DataColumn
        Private dcChkLst_RappYes As System.Data.DataColumn
        Private dcChkLst_RappNo As System.Data.DataColumn
        Private dcChkLst_RappUnNec As System.Data.DataColumn
        Private dcChkLst_TraDaF24Yes As System.Data.DataColumn
        Private dcChkLst_TraDaF24No As System.Data.DataColumn
        Private dcChkLst_TraDaF24UnNec As System.Data.DataColumn
        Private dcChkLst_TraContYes As System.Data.DataColumn
        Private dcChkLst_TraContNo As System.Data.DataColumn
        Private dcChkLst_TraContUnNec As System.Data.DataColumn
        Private dcChkLst_TraAntiYes As System.Data.DataColumn
        Private dcChkLst_TraAntiNo As System.Data.DataColumn
        Private dcChkLst_TraAntiUnNec As System.Data.DataColumn
        Private dcChkLst_CompVOYes As System.Data.DataColumn
        Private dcChkLst_CompVONo As System.Data.DataColumn
        Private dcChkLst_CompVOUnNec As System.Data.DataColumn
        Private dcChkLst_ISAYes As System.Data.DataColumn
        Private dcChkLst_ISANo As System.Data.DataColumn
        Private dcChkLst_ISAUnNec As System.Data.DataColumn
        Private dcChkLst_FattYes As System.Data.DataColumn
        Private dcChkLst_FattNo As System.Data.DataColumn
        Private dcChkLst_FattUnNec As System.Data.DataColumn
        Private dcChkLst_AnomYes As System.Data.DataColumn
        Private dcChkLst_AnomNo As System.Data.DataColumn
        Private dcChkLst_AnomUnNec As System.Data.DataColumn
        Private dcChkLst_ContSepYes As System.Data.DataColumn
        Private dcChkLst_ContSepNo As System.Data.DataColumn
        Private dcChkLst_ContSepUnNec As System.Data.DataColumn
        Private dcChkLst_ViaggiYes As System.Data.DataColumn
        Private dcChkLst_ViaggiNo As System.Data.DataColumn
        Private dcChkLst_ViaggiUnNec As System.Data.DataColumn
        Private dcChkLst_BeniUsYes As System.Data.DataColumn
        Private dcChkLst_BeniUsNo As System.Data.DataColumn
        Private dcChkLst_BeniUsUnNec As System.Data.DataColumn
        Private dcChkLst_OpEseYes As System.Data.DataColumn
        Private dcChkLst_OpEseNo As System.Data.DataColumn
        Private dcChkLst_OpEseUnNec As System.Data.DataColumn
        Private dcChkLst_AttAgrYes As System.Data.DataColumn
        Private dcChkLst_AttAgrNo As System.Data.DataColumn
        Private dcChkLst_AttAgrUnNec As System.Data.DataColumn
        Private dcChkLst_AssAgrYes As System.Data.DataColumn
        Private dcChkLst_AssAgrNo As System.Data.DataColumn
        Private dcChkLst_AssAgrUnNec As System.Data.DataColumn
        Private dcChkLst_RegAgeYes As System.Data.DataColumn
        Private dcChkLst_RegAgeNo As System.Data.DataColumn
        Private dcChkLst_RegAgeUnNec As System.Data.DataColumn
        Private dcChkLst_AgrConYes As System.Data.DataColumn
        Private dcChkLst_AgrConNo As System.Data.DataColumn
        Private dcChkLst_AgrConUnNec As System.Data.DataColumn
        Private dcChkLst_SpecAgrYes As System.Data.DataColumn
        Private dcChkLst_SpecAgrNo As System.Data.DataColumn
        Private dcChkLst_SpecAgrUnNec As System.Data.DataColumn
        Private dcChkLst_OccasYes As System.Data.DataColumn
        Private dcChkLst_OccasNo As System.Data.DataColumn
        Private dcChkLst_OccasUnNec As System.Data.DataColumn
        Private dcChkLst_VF54Yes As System.Data.DataColumn
        Private dcChkLst_VF54No As System.Data.DataColumn
        Private dcChkLst_VF54UnNec As System.Data.DataColumn
        Private dcChkLst_TrasfYes As System.Data.DataColumn
        Private dcChkLst_TrasfNo As System.Data.DataColumn
        Private dcChkLst_TrasfUnNec As System.Data.DataColumn
        Private dcChkLst_RicTrasfYes As System.Data.DataColumn
        Private dcChkLst_RicTrasfNo As System.Data.DataColumn
        Private dcChkLst_RicTrasfUnNec As System.Data.DataColumn
        Private dcChkLst_CompYes As System.Data.DataColumn
        Private dcChkLst_CompNo As System.Data.DataColumn
        Private dcChkLst_CompUnNec As System.Data.DataColumn
        Private dcChkLst_TraInF24Yes As System.Data.DataColumn
        Private dcChkLst_TraInF24No As System.Data.DataColumn
        Private dcChkLst_TraInF24UnNec As System.Data.DataColumn
        Private dcChkLst_LettSalYes As System.Data.DataColumn
        Private dcChkLst_LettSalNo As System.Data.DataColumn
        Private dcChkLst_LettSalUnNec As System.Data.DataColumn
        Private dcChkLst_ImpTelYes As System.Data.DataColumn
        Private dcChkLst_ImpTelNo As System.Data.DataColumn
        Private dcChkLst_ImpTelUnNec As System.Data.DataColumn
        Private dcChkLst_AbLasYes As System.Data.DataColumn
        Private dcChkLst_AbLasNo As System.Data.DataColumn
        Private dcChkLst_AbLasUnNec As System.Data.DataColumn
        Private dcChkLst_VIYes As System.Data.DataColumn
        Private dcChkLst_VINo As System.Data.DataColumn
        Private dcChkLst_VINec As System.Data.DataColumn
        ''' <summary>
        ''' DatVarFornTmp and OraVarFornTmp spell the suffix Tmp, while the check-list triplet after
        ''' them spells it Temp, as in ChkLst_FornTempYes. Matching the two sets by suffix needs
        ''' both spellings.
        ''' </summary>
        Private dcDatVarFornTmp As System.Data.DataColumn
        Private dcOraVarFornTmp As System.Data.DataColumn
        Private dcChkLst_FornTempYes As System.Data.DataColumn
        Private dcChkLst_FornTempNo As System.Data.DataColumn
        Private dcChkLst_FornTempUnNec As System.Data.DataColumn
        Private dcChkLst_FornYes As System.Data.DataColumn
        Private dcChkLst_FornNo As System.Data.DataColumn
        Private dcChkLst_FornUnNec As System.Data.DataColumn
        ''' <summary>
        ''' Altro01 to Altro10 each have four columns, Cod, Dex, Yes and No, and no UnNec member,
        ''' unlike the triplets above. The number is two digits with a leading zero, so index 1
        ''' gives ChkLst_Altro01Cod and index 10 gives ChkLst_Altro10Cod; an unpadded Altro1 matches
        ''' no field.
        ''' </summary>
        Private dcChkLst_Altro01Cod As System.Data.DataColumn
        Private dcChkLst_Altro01Dex As System.Data.DataColumn
        Private dcChkLst_Altro01Yes As System.Data.DataColumn
        Private dcChkLst_Altro01No As System.Data.DataColumn
        Private dcChkLst_Altro02Cod As System.Data.DataColumn
        Private dcChkLst_Altro02Dex As System.Data.DataColumn
        Private dcChkLst_Altro02Yes As System.Data.DataColumn
        Private dcChkLst_Altro02No As System.Data.DataColumn
        Private dcChkLst_Altro03Cod As System.Data.DataColumn
        Private dcChkLst_Altro03Dex As System.Data.DataColumn
        Private dcChkLst_Altro03Yes As System.Data.DataColumn
        Private dcChkLst_Altro03No As System.Data.DataColumn
        Private dcChkLst_Altro04Cod As System.Data.DataColumn
        Private dcChkLst_Altro04Dex As System.Data.DataColumn
        Private dcChkLst_Altro04Yes As System.Data.DataColumn
        Private dcChkLst_Altro04No As System.Data.DataColumn
        Private dcChkLst_Altro05Cod As System.Data.DataColumn
        Private dcChkLst_Altro05Dex As System.Data.DataColumn
        Private dcChkLst_Altro05Yes As System.Data.DataColumn
        Private dcChkLst_Altro05No As System.Data.DataColumn
        Private dcChkLst_Altro06Cod As System.Data.DataColumn
        Private dcChkLst_Altro06Dex As System.Data.DataColumn
        Private dcChkLst_Altro06Yes As System.Data.DataColumn
        Private dcChkLst_Altro06No As System.Data.DataColumn
        Private dcChkLst_Altro07Cod As System.Data.DataColumn
        Private dcChkLst_Altro07Dex As System.Data.DataColumn
        Private dcChkLst_Altro07Yes As System.Data.DataColumn
        Private dcChkLst_Altro07No As System.Data.DataColumn
        Private dcChkLst_Altro08Cod As System.Data.DataColumn
        Private dcChkLst_Altro08Dex As System.Data.DataColumn
        Private dcChkLst_Altro08Yes As System.Data.DataColumn
        Private dcChkLst_Altro08No As System.Data.DataColumn
        Private dcChkLst_Altro09Cod As System.Data.DataColumn
        Private dcChkLst_Altro09Dex As System.Data.DataColumn
        Private dcChkLst_Altro09Yes As System.Data.DataColumn
        Private dcChkLst_Altro09No As System.Data.DataColumn
        Private dcChkLst_Altro10Cod As System.Data.DataColumn
        Private dcChkLst_Altro10Dex As System.Data.DataColumn
        Private dcChkLst_Altro10Yes As System.Data.DataColumn
        Private dcChkLst_Altro10No As System.Data.DataColumn
        ''' <summary>
        ''' DatVarF24/OraVarF24 and Var_DataF24/Var_OraF24 share the F24 suffix but have different
        ''' prefixes, so they are four distinct columns.
        ''' </summary>
        Private dcDatVarF24 As System.Data.DataColumn
        Private dcOraVarF24 As System.Data.DataColumn
        Private dcIvaMini As System.Data.DataColumn
        Private dcAnnotazioni As System.Data.DataColumn
        Private dcVar_DataF24 As System.Data.DataColumn
        Private dcVar_OraF24 As System.Data.DataColumn
        ''' <summary>
        ''' The ChkLstA_ and ChkLstB_ groups, together with ChkLst_SoleFatture, use Yes/No pairs
        ''' with no UnNec column. Some names are shortened: ChkLst_SoleFattureYe,
        ''' ChkLstB_ImpCorrettiY and ChkLstB_ImpCorrettiN, and ChkLstB_IvaCorrispYe. A search for
        ''' the full Yes or No suffix misses these.
        ''' </summary>
        Private dcChkLstA_CodAttYes As System.Data.DataColumn
        Private dcChkLstA_CodAttNo As System.Data.DataColumn
        Private dcChkLstA_AliMediaYes As System.Data.DataColumn
        Private dcChkLstA_AliMediaNo As System.Data.DataColumn
        Private dcChkLstA_OpNoImpYes As System.Data.DataColumn
        Private dcChkLstA_OpNoImpNo As System.Data.DataColumn
        Private dcChkLstA_OpAcqYes As System.Data.DataColumn
        Private dcChkLstA_OpAcqNo As System.Data.DataColumn
        Private dcChkLstA_OpNoSoggYes As System.Data.DataColumn
        Private dcChkLstA_OpNoSoggNo As System.Data.DataColumn
        Private dcChkLstA_ProdAgricYes As System.Data.DataColumn
        Private dcChkLstA_ProdAgricNo As System.Data.DataColumn
        Private dcChkLstA_CredIvaYes As System.Data.DataColumn
        Private dcChkLstA_CredIvaNo As System.Data.DataColumn
        Private dcChkLst_SoleFattureYe As System.Data.DataColumn
        Private dcChkLst_SoleFattureNo As System.Data.DataColumn
        Private dcChkLstB_EsportYes As System.Data.DataColumn
        Private dcChkLstB_EsportNo As System.Data.DataColumn
        Private dcChkLstB_SocOpYes As System.Data.DataColumn
        Private dcChkLstB_SocOpNo As System.Data.DataColumn
        ''' <summary>
        ''' ChkLstB_IvaDov is the only ChkLstB_ column in this run without a Yes or No partner.
        ''' </summary>
        Private dcChkLstB_IvaDov As System.Data.DataColumn
        Private dcChkLstB_ContabYes As System.Data.DataColumn
        Private dcChkLstB_ContabNo As System.Data.DataColumn
        Private dcChkLstB_RegistriYes As System.Data.DataColumn
        Private dcChkLstB_RegistriNo As System.Data.DataColumn
        Private dcChkLstB_DefinitYes As System.Data.DataColumn
        Private dcChkLstB_DefinitNo As System.Data.DataColumn
        Private dcChkLstB_LiquidYes As System.Data.DataColumn
        Private dcChkLstB_LiquidNo As System.Data.DataColumn
        Private dcChkLstB_LiqDebYes As System.Data.DataColumn
        Private dcChkLstB_LiqDebNo As System.Data.DataColumn
        Private dcChkLstB_OrizzYes As System.Data.DataColumn
        Private dcChkLstB_OrizzNo As System.Data.DataColumn
        Private dcChkLstB_ImponVEYes As System.Data.DataColumn
        Private dcChkLstB_ImponVENo As System.Data.DataColumn
        Private dcChkLstB_ImpCorrettiY As System.Data.DataColumn
        Private dcChkLstB_ImpCorrettiN As System.Data.DataColumn
        Private dcChkLstB_ImponVFYes As System.Data.DataColumn
        Private dcChkLstB_ImponVFNo As System.Data.DataColumn
        Private dcChkLstB_IvaCorrispYe As System.Data.DataColumn
        Private dcChkLstB_IvaCorrispNo As System.Data.DataColumn
        Private dcChkLstB_RegimiYes As System.Data.DataColumn
        Private dcChkLstB_RegimiNo As System.Data.DataColumn
        Private dcChkLstB_ImponVHYes As System.Data.DataColumn
        Private dcChkLstB_ImponVHNo As System.Data.DataColumn
        Private dcChkLstB_ImponVLYes As System.Data.DataColumn
        Private dcChkLstB_ImponVLNo As System.Data.DataColumn
        Private dcChkLstB_VistoConfYes As System.Data.DataColumn
        Private dcChkLstB_VistoConfNo As System.Data.DataColumn
        ''' <summary>
        ''' DatChkList is a single column with no Ora partner, unlike the Dat/Ora pairs around it.
        ''' </summary>
        Private dcDatChkList As System.Data.DataColumn
        Private dcSitPart As System.Data.DataColumn
        Private dcTrasfDaF24Avvenuto As System.Data.DataColumn
        Private dcNoTrasfDaF24 As System.Data.DataColumn
        ''' <summary>
        ''' The Stp family repeats the Rich/Comp suffixes except VM, VN and VG. StpQ is declared
        ''' apart from it further down.
        ''' </summary>
        Private dcStpA As System.Data.DataColumn
        Private dcStpA_S3A As System.Data.DataColumn
        Private dcStpC As System.Data.DataColumn
        Private dcStpD As System.Data.DataColumn
        Private dcStpE As System.Data.DataColumn
        Private dcStpF As System.Data.DataColumn
        Private dcStpF_S1 As System.Data.DataColumn
        Private dcStpF_S2 As System.Data.DataColumn
        Private dcStpF_S6 As System.Data.DataColumn
        Private dcStpH As System.Data.DataColumn
        Private dcStpJ As System.Data.DataColumn
        Private dcStpK As System.Data.DataColumn
        Private dcStpL As System.Data.DataColumn
        Private dcStpO As System.Data.DataColumn
        Private dcStpS As System.Data.DataColumn
        Private dcStpV As System.Data.DataColumn
        Private dcStpW As System.Data.DataColumn
        Private dcStpComp As System.Data.DataColumn
        Private dcStpT As System.Data.DataColumn
        Private dcStpP As System.Data.DataColumn
        Private dcDatVarForn As System.Data.DataColumn
        Private dcOraVarForn As System.Data.DataColumn
        ''' <summary>
        ''' DatCtrl, OraCtrl and SiglaOpCtrl form a trio. So do Data_Sta, Ora_Sta and SiglaOp_Sta,
        ''' which use the Data spelling and underscores. SiglaOp_Sca has no Dat or Ora partner.
        ''' </summary>
        Private dcDatCtrl As System.Data.DataColumn
        Private dcOraCtrl As System.Data.DataColumn
        Private dcSiglaOpCtrl As System.Data.DataColumn
        Private dcData_Sta As System.Data.DataColumn
        Private dcOra_Sta As System.Data.DataColumn
        Private dcSiglaOp_Sta As System.Data.DataColumn
        Private dcSiglaOp_Sca As System.Data.DataColumn
        Private dcMessaggi26 As System.Data.DataColumn
        Private dcDatVarRicTrasfYes As System.Data.DataColumn
        Private dcOraVarRicTrasfYes As System.Data.DataColumn
        ''' <summary>
        ''' The C_Old family covers the Stp suffixes except P. Its N, M, G, Q and P members are
        ''' declared apart, after Var_OraAntiE, so the family is split across two places.
        ''' </summary>
        Private dcC_OldA As System.Data.DataColumn
        Private dcC_OldA_S3A As System.Data.DataColumn
        Private dcC_OldC As System.Data.DataColumn
        Private dcC_OldD As System.Data.DataColumn
        Private dcC_OldE As System.Data.DataColumn
        Private dcC_OldF As System.Data.DataColumn
        Private dcC_OldF_S1 As System.Data.DataColumn
        Private dcC_OldF_S2 As System.Data.DataColumn
        Private dcC_OldF_S6 As System.Data.DataColumn
        Private dcC_OldH As System.Data.DataColumn
        Private dcC_OldJ As System.Data.DataColumn
        Private dcC_OldK As System.Data.DataColumn
        Private dcC_OldL As System.Data.DataColumn
        Private dcC_OldO As System.Data.DataColumn
        Private dcC_OldS As System.Data.DataColumn
        Private dcC_OldV As System.Data.DataColumn
        Private dcC_OldW As System.Data.DataColumn
        Private dcC_OldComp As System.Data.DataColumn
        Private dcC_OldT As System.Data.DataColumn
        Private dcDatVarRic26PR As System.Data.DataColumn
        Private dcOraVarRic26PR As System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_Ric26PR and ChkLst_Perd follow the Yes/No/UnNec triplet pattern. Each has its own
        ''' Dat/Ora pair (DatVarRic26PR/OraVarRic26PR and DatVarPerd/OraVarPerd) declared right next
        ''' to it.
        ''' </summary>
        Private dcChkLst_Ric26PRYes As System.Data.DataColumn
        Private dcChkLst_Ric26PRNo As System.Data.DataColumn
        Private dcChkLst_Ric26PRUnNec As System.Data.DataColumn
        Private dcChkLst_PerdYes As System.Data.DataColumn
        Private dcChkLst_PerdNo As System.Data.DataColumn
        Private dcChkLst_PerdUnNec As System.Data.DataColumn
        Private dcDatVarPerd As System.Data.DataColumn
        Private dcOraVarPerd As System.Data.DataColumn
        Private dcTipoCont As System.Data.DataColumn
        ''' <summary>
        ''' CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt end in Int with no underscore.
        ''' They are unrelated by name to the CompA_Int-style columns, which put an underscore
        ''' before Int.
        ''' </summary>
        Private dcCodFisInt As System.Data.DataColumn
        Private dcCognomeInt As System.Data.DataColumn
        Private dcNomeInt As System.Data.DataColumn
        Private dcFirmaInt As System.Data.DataColumn
        Private dcTitoloInt As System.Data.DataColumn
        Private dcCalcolo_Altri As System.Data.DataColumn
        Private dcDicCompilata As System.Data.DataColumn
        Private dcInfedele As System.Data.DataColumn
        Private dcStatoMessaggi As System.Data.DataColumn
        Private dcVar_DataAntiE As System.Data.DataColumn
        Private dcVar_OraAntiE As System.Data.DataColumn
        Private dcC_OldN As System.Data.DataColumn
        Private dcC_OldM As System.Data.DataColumn
        Private dcC_OldG As System.Data.DataColumn
        Private dcC_OldQ As System.Data.DataColumn
        Private dcC_OldP As System.Data.DataColumn
        Private dcDatVarVXdaF24 As System.Data.DataColumn
        Private dcOraVarVXdaF24 As System.Data.DataColumn
        ''' <summary>
        ''' These StatoMessaggi columns add suffixes to the plain StatoMessaggi column declared
        ''' above. Two of them, VL_VX and VV_VZ, join two suffixes in one column. StatoMessaggiVQ
        ''' and StatoMessaggiVP are declared apart further down.
        ''' </summary>
        Private dcStatoMessaggiANA As System.Data.DataColumn
        Private dcStatoMessaggiIMP As System.Data.DataColumn
        Private dcStatoMessaggiVA As System.Data.DataColumn
        Private dcStatoMessaggiVC As System.Data.DataColumn
        Private dcStatoMessaggiVD As System.Data.DataColumn
        Private dcStatoMessaggiVE As System.Data.DataColumn
        Private dcStatoMessaggiVF As System.Data.DataColumn
        Private dcStatoMessaggiVG As System.Data.DataColumn
        Private dcStatoMessaggiVH As System.Data.DataColumn
        Private dcStatoMessaggiVK As System.Data.DataColumn
        Private dcStatoMessaggiVL_VX As System.Data.DataColumn
        Private dcStatoMessaggiVN As System.Data.DataColumn
        Private dcStatoMessaggiVS As System.Data.DataColumn
        Private dcStatoMessaggiVT As System.Data.DataColumn
        Private dcStatoMessaggiVV_VZ As System.Data.DataColumn
        Private dcStatoMessaggiA As System.Data.DataColumn
        Private dcStatoMessaggiD As System.Data.DataColumn
        Private dcDatVarImpCaFi As System.Data.DataColumn
        Private dcOraVarImpCaFi As System.Data.DataColumn
        Private dcChkLst_ImpCaFiYes As System.Data.DataColumn
        Private dcChkLst_ImpCaFiNo As System.Data.DataColumn
        Private dcChkLst_ImpCaFiUnNec As System.Data.DataColumn
        Private dcChkLst_SpecEnoYes As System.Data.DataColumn
        Private dcChkLst_SpecEnoNo As System.Data.DataColumn
        Private dcChkLst_SpecEnoUnNec As System.Data.DataColumn
        Private dcDatVarISA As System.Data.DataColumn
        Private dcOraVarISA As System.Data.DataColumn
        Private dcRichQ As System.Data.DataColumn
        Private dcCompQ As System.Data.DataColumn
        Private dcComp_VQ As System.Data.DataColumn
        Private dcNumVQ As System.Data.DataColumn
        Private dcStpQ As System.Data.DataColumn
        Private dcStatoMessaggiVQ As System.Data.DataColumn
        Private dcFlagEsoneroVistoConf As System.Data.DataColumn
        Private dcEsoneroVistoConf As System.Data.DataColumn
        Private dcSocIvaGruppo As System.Data.DataColumn
        Private dcIVATrasfSocIvaGruppo As System.Data.DataColumn
        Private dcStatoMessaggiVP As System.Data.DataColumn
        Private dcDatVarCompVP As System.Data.DataColumn
        Private dcOraVarCompVP As System.Data.DataColumn
        Private dcImpCasFiscEseguito As System.Data.DataColumn
        Private dcChkLst_SpecOleoYes As System.Data.DataColumn
        Private dcChkLst_SpecOleoNo As System.Data.DataColumn
        Private dcChkLst_SpecOleoUnNec As System.Data.DataColumn
        Private dcConsideraVersato As System.Data.DataColumn
        ''' <summary>
        ''' StatoArchModIva and StatoArchModIva26PR belong to a parallel 26PR set, which also
        ''' appears in the Arch trios (DatVarArch/OraVarArch/SiglaOpArch and their 26PR variants)
        ''' and in PubblicaModIva/NotificaModIva and their 26PR variants. Keep the plain and 26PR
        ''' members in step when adding to either set.
        ''' </summary>
        Private dcStatoArchModIva As System.Data.DataColumn
        Private dcStatoArchImpegno As System.Data.DataColumn
        Private dcStatoArchModIva26PR As System.Data.DataColumn
        Private dcDatVarArch As System.Data.DataColumn
        Private dcOraVarArch As System.Data.DataColumn
        Private dcSiglaOpArch As System.Data.DataColumn
        Private dcDatVarArch26PR As System.Data.DataColumn
        Private dcOraVarArch26PR As System.Data.DataColumn
        Private dcSiglaOpArch26PR As System.Data.DataColumn
        Private dcPubblicaModIva As System.Data.DataColumn
        Private dcNotificaModIva As System.Data.DataColumn
        Private dcPubblicaModIva26PR As System.Data.DataColumn
        Private dcNotificaModIva26PR As System.Data.DataColumn
        Private dcAccettProp As System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ columns close the list and are the only fields with the Sys_ prefix.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Constructor for a new table. It passes the fixed name IVA_088 to the base, calls
        ''' InitClass, and only then assigns the base properties. So while InitClass runs, those
        ''' properties still hold whatever the base constructor left. It is declared Friend, so only
        ''' code in the same assembly can create the table this way.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_088")
            ' InitClass is called only here, not from the DataTable overload below, so only this
            ' construction path runs it.
            Me.InitClass()
            ' These five base assignments are repeated verbatim in the other constructor. Change
            ' them in both places, or tables built by the two paths will report different
            ' database, year, schema, update-order or namespace values.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            ' The year text assigned here is the same text that ends the database name on the line
            ' above, so updating one without the other leaves them out of step.
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 2
            ' ProgramNs repeats the daltadex segment of this class's namespace.
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds the table from an existing DataTable but reads only its TableName; this
        ''' constructor does not touch the argument's columns or rows. It does not call InitClass,
        ''' so every private dc field is still Nothing when it returns. A Nothing argument raises
        ''' NullReferenceException when TableName is read, before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The new table takes the argument's name, so it need not be IVA_088; only the first
            ' constructor fixes that name.
            MyBase.New(table.TableName)
            ' Same base settings as the parameterless constructor, in the same order; the two
            ' lists must stay identical.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 2
            MyBase.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

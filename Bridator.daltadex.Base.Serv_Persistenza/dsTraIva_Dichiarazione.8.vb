' Caches references to the _IVA_011 table's columns: each column is looked up by its name in the
' table's column collection and stored in a matching dc-prefixed field. InitVars reads the
' collection once, so the fields reflect only the columns present at the time of the call. It must
' run after the columns exist, and again if they are replaced; otherwise the fields keep pointing
' at outdated or absent columns.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_011DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each assignment is an independent lookup by an exact name string, so the order of the
        ''' statements does not matter, and a renamed or removed column affects only its own field.
        ''' A field is useful only if its string matches a column name actually present in the
        ''' collection.
        ''' </summary>
        Friend Sub InitVars()
            ' FLAG and FlagEdit are different strings, each with its own field, so keep them
            ' distinct when editing.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcCalcA = MyBase.Columns("CalcA")
            Me.dcA1ParIva = MyBase.Columns("A1ParIva")
            Me.dcDataFus = MyBase.Columns("DataFus")
            Me.dcA1Bar = MyBase.Columns("A1Bar")
            Me.dcA1Bar2 = MyBase.Columns("A1Bar2")
            Me.dcA1ParIva2 = MyBase.Columns("A1ParIva2")
            Me.dcA1Cred = MyBase.Columns("A1Cred")
            Me.dcA2Codifica = MyBase.Columns("A2Codifica")
            Me.dcA2DesAtt = MyBase.Columns("A2DesAtt")
            Me.dcA3 = MyBase.Columns("A3")
            Me.dcA4c1 = MyBase.Columns("A4c1")
            Me.dcA4c2 = MyBase.Columns("A4c2")
            Me.dcA4ParIva = MyBase.Columns("A4ParIva")
            Me.dcA5Acqc1 = MyBase.Columns("A5Acqc1")
            Me.dcA5Acqc2 = MyBase.Columns("A5Acqc2")
            Me.dcA5Serc1 = MyBase.Columns("A5Serc1")
            Me.dcA5Serc2 = MyBase.Columns("A5Serc2")
            Me.dcA10 = MyBase.Columns("A10")
            Me.dcA11 = MyBase.Columns("A11")
            Me.dcA12Anno = MyBase.Columns("A12Anno")
            Me.dcA12Imp = MyBase.Columns("A12Imp")
            Me.dcA13 = MyBase.Columns("A13")
            Me.dcA14Bar = MyBase.Columns("A14Bar")
            Me.dcCalcA15 = MyBase.Columns("CalcA15")
            Me.dcA15 = MyBase.Columns("A15")
            ' The F*_Studi lookups are split across two places in this method: F31 to F35 are here
            ' and F24 to F27 come later. Check both places when searching for one of them.
            Me.dcF31_Studi = MyBase.Columns("F31_Studi")
            Me.dcF32_Studi = MyBase.Columns("F32_Studi")
            Me.dcF33_Studi = MyBase.Columns("F33_Studi")
            Me.dcF35_StudiA = MyBase.Columns("F35_StudiA")
            Me.dcF35_StudiB = MyBase.Columns("F35_StudiB")
            Me.dcBarNoVG = MyBase.Columns("BarNoVG")
            Me.dcAttPrev = MyBase.Columns("AttPrev")
            Me.dcImpresaSociale = MyBase.Columns("ImpresaSociale")
            Me.dcStartup = MyBase.Columns("Startup")
            Me.dcScioglimento = MyBase.Columns("Scioglimento")
            Me.dcSoggNoObb = MyBase.Columns("SoggNoObb")
            Me.dcSituaz = MyBase.Columns("Situaz")
            Me.dcCausaEscl = MyBase.Columns("CausaEscl")
            Me.dcDisSocComodo = MyBase.Columns("DisSocComodo")
            Me.dcSocNonOp = MyBase.Columns("SocNonOp")
            Me.dcIrap = MyBase.Columns("Irap")
            Me.dcIVA = MyBase.Columns("IVA")
            Me.dcCasiPart = MyBase.Columns("CasiPart")
            ' Ac1, Ac2 and Ac3 each map the same ten suffixes in the same order, from GG to
            ' Comuni. Because the three blocks are parallel, a missing or misspelled entry in one
            ' of them is easy to spot.
            Me.dcAc1_GG = MyBase.Columns("Ac1_GG")
            Me.dcAc1_Beni = MyBase.Columns("Ac1_Beni")
            Me.dcAc1_ImmA10 = MyBase.Columns("Ac1_ImmA10")
            Me.dcAc1_ImmAb = MyBase.Columns("Ac1_ImmAb")
            Me.dcAc1_Imm = MyBase.Columns("Ac1_Imm")
            Me.dcAc1_Altre = MyBase.Columns("Ac1_Altre")
            Me.dcAc1_Ricavi = MyBase.Columns("Ac1_Ricavi")
            Me.dcAc1_IncRim = MyBase.Columns("Ac1_IncRim")
            Me.dcAc1_Prov = MyBase.Columns("Ac1_Prov")
            Me.dcAc1_Comuni = MyBase.Columns("Ac1_Comuni")
            Me.dcAc2_GG = MyBase.Columns("Ac2_GG")
            Me.dcAc2_Beni = MyBase.Columns("Ac2_Beni")
            Me.dcAc2_ImmA10 = MyBase.Columns("Ac2_ImmA10")
            Me.dcAc2_ImmAb = MyBase.Columns("Ac2_ImmAb")
            Me.dcAc2_Imm = MyBase.Columns("Ac2_Imm")
            Me.dcAc2_Altre = MyBase.Columns("Ac2_Altre")
            Me.dcAc2_Ricavi = MyBase.Columns("Ac2_Ricavi")
            Me.dcAc2_IncRim = MyBase.Columns("Ac2_IncRim")
            Me.dcAc2_Prov = MyBase.Columns("Ac2_Prov")
            Me.dcAc2_Comuni = MyBase.Columns("Ac2_Comuni")
            Me.dcAc3_GG = MyBase.Columns("Ac3_GG")
            Me.dcAc3_Beni = MyBase.Columns("Ac3_Beni")
            Me.dcAc3_ImmA10 = MyBase.Columns("Ac3_ImmA10")
            Me.dcAc3_ImmAb = MyBase.Columns("Ac3_ImmAb")
            Me.dcAc3_Imm = MyBase.Columns("Ac3_Imm")
            Me.dcAc3_Altre = MyBase.Columns("Ac3_Altre")
            Me.dcAc3_Ricavi = MyBase.Columns("Ac3_Ricavi")
            Me.dcAc3_IncRim = MyBase.Columns("Ac3_IncRim")
            Me.dcAc3_Prov = MyBase.Columns("Ac3_Prov")
            Me.dcAc3_Comuni = MyBase.Columns("Ac3_Comuni")
            ' Med maps nine of those suffixes, every one except GG, so there is no dcMed_GG field.
            Me.dcMed_Beni = MyBase.Columns("Med_Beni")
            Me.dcMed_ImmA10 = MyBase.Columns("Med_ImmA10")
            Me.dcMed_ImmAb = MyBase.Columns("Med_ImmAb")
            Me.dcMed_Imm = MyBase.Columns("Med_Imm")
            Me.dcMed_Altre = MyBase.Columns("Med_Altre")
            Me.dcMed_Ricavi = MyBase.Columns("Med_Ricavi")
            Me.dcMed_IncRim = MyBase.Columns("Med_IncRim")
            Me.dcMed_Prov = MyBase.Columns("Med_Prov")
            Me.dcMed_Comuni = MyBase.Columns("Med_Comuni")
            ' The S columns are not uniform. S1 to S6 have only a c1 column, S7 has c2 and c3 but
            ' no c1, and S2A_c1 is looked up separately near the end.
            Me.dcS1_c1 = MyBase.Columns("S1_c1")
            Me.dcS2_c1 = MyBase.Columns("S2_c1")
            Me.dcS3_c1 = MyBase.Columns("S3_c1")
            Me.dcS4_c1 = MyBase.Columns("S4_c1")
            Me.dcS5_c1 = MyBase.Columns("S5_c1")
            Me.dcS6_c1 = MyBase.Columns("S6_c1")
            Me.dcS7_c2 = MyBase.Columns("S7_c2")
            Me.dcS7_c3 = MyBase.Columns("S7_c3")
            ' RicPres, NoAdeg and VolAff share the IPerPrec and IIPerPrec suffixes. NoAdeg also
            ' has a bare column, and VolAff has a PerCorr column plus a separate
            ' Flag_VolAffPerCorr column.
            Me.dcRicPresIPerPrec = MyBase.Columns("RicPresIPerPrec")
            Me.dcRicPresIIPerPrec = MyBase.Columns("RicPresIIPerPrec")
            Me.dcNoAdeg = MyBase.Columns("NoAdeg")
            Me.dcNoAdegIPerPrec = MyBase.Columns("NoAdegIPerPrec")
            Me.dcNoAdegIIPerPrec = MyBase.Columns("NoAdegIIPerPrec")
            Me.dcVolAffPerCorr = MyBase.Columns("VolAffPerCorr")
            Me.dcVolAffIPerPrec = MyBase.Columns("VolAffIPerPrec")
            Me.dcVolAffIIPerPrec = MyBase.Columns("VolAffIIPerPrec")
            Me.dcRipSezVer = MyBase.Columns("RipSezVer")
            Me.dcFlag_VolAffPerCorr = MyBase.Columns("Flag_VolAffPerCorr")
            Me.dcF24_Studi = MyBase.Columns("F24_Studi")
            ' F25_Studi is split into three columns, c1 to c3, and each needs its own field.
            Me.dcF25_Studi_c1 = MyBase.Columns("F25_Studi_c1")
            Me.dcF25_Studi_c2 = MyBase.Columns("F25_Studi_c2")
            Me.dcF25_Studi_c3 = MyBase.Columns("F25_Studi_c3")
            Me.dcF26_Studi = MyBase.Columns("F26_Studi")
            Me.dcF27_Studi = MyBase.Columns("F27_Studi")
            ' The three Sys_ columns are looked up the same way as every other column, and nothing
            ' in this method treats them differently.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            Me.dcS2A_c1 = MyBase.Columns("S2A_c1")
            ' The Art8bis columns for Ac1, Ac2, Ac3 and Med are fetched here instead of inside
            ' each group's block. Their position has no effect, because every lookup is by name.
            Me.dcAc1_Art8bis = MyBase.Columns("Ac1_Art8bis")
            Me.dcAc2_Art8bis = MyBase.Columns("Ac2_Art8bis")
            Me.dcAc3_Art8bis = MyBase.Columns("Ac3_Art8bis")
            Me.dcMed_Art8bis = MyBase.Columns("Med_Art8bis")
        End Sub
        
    End Class
    
End Class

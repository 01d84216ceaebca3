Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_236DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcRiporto = New System.Data.DataColumn("Riporto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRiporto)
            Me.dcCalc_B = New System.Data.DataColumn("Calc_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_B)
            Me.dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcFlagLoc = New System.Data.DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagLoc.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagLoc)
            Me.dcComune = New System.Data.DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComune.MaxLength = 35
            MyBase.Columns.Add(Me.dcComune)
            Me.dcIndir = New System.Data.DataColumn("Indir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndir.MaxLength = 36
            MyBase.Columns.Add(Me.dcIndir)
            Me.dcCap = New System.Data.DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCap.MaxLength = 5
            MyBase.Columns.Add(Me.dcCap)
            Me.dcProv = New System.Data.DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProv.MaxLength = 2
            MyBase.Columns.Add(Me.dcProv)
            Me.dcCateg = New System.Data.DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCateg.MaxLength = 3
            MyBase.Columns.Add(Me.dcCateg)
            Me.dcR_Classe = New System.Data.DataColumn("R_Classe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Classe.MaxLength = 2
            MyBase.Columns.Add(Me.dcR_Classe)
            Me.dcR_Sezione = New System.Data.DataColumn("R_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Sezione.MaxLength = 3
            MyBase.Columns.Add(Me.dcR_Sezione)
            Me.dcR_Foglio = New System.Data.DataColumn("R_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Foglio.MaxLength = 5
            MyBase.Columns.Add(Me.dcR_Foglio)
            Me.dcParticella = New System.Data.DataColumn("Particella", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParticella.MaxLength = 7
            MyBase.Columns.Add(Me.dcParticella)
            Me.dcR_Numero = New System.Data.DataColumn("R_Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_Numero.MaxLength = 5
            MyBase.Columns.Add(Me.dcR_Numero)
            Me.dcR_SubAlt = New System.Data.DataColumn("R_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_SubAlt.MaxLength = 4
            MyBase.Columns.Add(Me.dcR_SubAlt)
            Me.dcR_NumProt = New System.Data.DataColumn("R_NumProt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_NumProt.MaxLength = 10
            MyBase.Columns.Add(Me.dcR_NumProt)
            Me.dcR_AnnoIci = New System.Data.DataColumn("R_AnnoIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcR_AnnoIci.MaxLength = 4
            MyBase.Columns.Add(Me.dcR_AnnoIci)
            Me.dcIdFab = New System.Data.DataColumn("IdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIdFab.MaxLength = 4
            MyBase.Columns.Add(Me.dcIdFab)
            Me.dcTitolo = New System.Data.DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTitolo)
            Me.dcIdImmobile = New System.Data.DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIdImmobile)
            Me.dcIdImmobileColl = New System.Data.DataColumn("IdImmobileColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIdImmobileColl)
            Me.dcComAltaDensAb = New System.Data.DataColumn("ComAltaDensAb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComAltaDensAb.MaxLength = 1
            MyBase.Columns.Add(Me.dcComAltaDensAb)
            Me.dcAnnota = New System.Data.DataColumn("Annota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota.MaxLength = 17
            MyBase.Columns.Add(Me.dcAnnota)
            Me.dcN1_FabbPrec = New System.Data.DataColumn("N1_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_FabbPrec)
            Me.dcN1_RendCat = New System.Data.DataColumn("N1_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_RendCat)
            Me.dcN1_RendRiv = New System.Data.DataColumn("N1_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_RendRiv)
            Me.dcN1_Utilizzo = New System.Data.DataColumn("N1_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Utilizzo)
            Me.dcN1_Giorni = New System.Data.DataColumn("N1_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Giorni)
            Me.dcN1_QuotaPos = New System.Data.DataColumn("N1_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_QuotaPos)
            Me.dcN1_CalcRid = New System.Data.DataColumn("N1_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_CalcRid)
            Me.dcN1_Canone = New System.Data.DataColumn("N1_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Canone)
            Me.dcN1_RedEff = New System.Data.DataColumn("N1_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_RedEff)
            Me.dcN1_CasiPar = New System.Data.DataColumn("N1_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_CasiPar)
            Me.dcN1_CedoSecca = New System.Data.DataColumn("N1_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_CedoSecca)
            Me.dcN1_EseImu = New System.Data.DataColumn("N1_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_EseImu)
            Me.dcN1_AltriDati = New System.Data.DataColumn("N1_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_AltriDati)
            Me.dcN1_SpeseMan = New System.Data.DataColumn("N1_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_SpeseMan)
            Me.dcN1_SpeMan = New System.Data.DataColumn("N1_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_SpeMan)
            Me.dcN1_QuoReMagQuoCan = New System.Data.DataColumn("N1_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_QuoReMagQuoCan)
            Me.dcN1_OpzCedoSecca = New System.Data.DataColumn("N1_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_OpzCedoSecca)
            Me.dcN1_CanoneStab = New System.Data.DataColumn("N1_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_CanoneStab)
            Me.dcN2_FabbPrec = New System.Data.DataColumn("N2_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_FabbPrec)
            Me.dcN2_RendCat = New System.Data.DataColumn("N2_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_RendCat)
            Me.dcN2_RendRiv = New System.Data.DataColumn("N2_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_RendRiv)
            Me.dcN2_Utilizzo = New System.Data.DataColumn("N2_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Utilizzo)
            Me.dcN2_Giorni = New System.Data.DataColumn("N2_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Giorni)
            Me.dcN2_QuotaPos = New System.Data.DataColumn("N2_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_QuotaPos)
            Me.dcN2_CalcRid = New System.Data.DataColumn("N2_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_CalcRid)
            Me.dcN2_Canone = New System.Data.DataColumn("N2_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Canone)
            Me.dcN2_RedEff = New System.Data.DataColumn("N2_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_RedEff)
            Me.dcN2_CasiPar = New System.Data.DataColumn("N2_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_CasiPar)
            Me.dcN2_CedoSecca = New System.Data.DataColumn("N2_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_CedoSecca)
            Me.dcN2_EseImu = New System.Data.DataColumn("N2_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_EseImu)
            Me.dcN2_AltriDati = New System.Data.DataColumn("N2_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_AltriDati)
            Me.dcN2_SpeseMan = New System.Data.DataColumn("N2_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_SpeseMan)
            Me.dcN2_SpeMan = New System.Data.DataColumn("N2_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_SpeMan)
            Me.dcN2_QuoReMagQuoCan = New System.Data.DataColumn("N2_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_QuoReMagQuoCan)
            Me.dcN2_OpzCedoSecca = New System.Data.DataColumn("N2_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_OpzCedoSecca)
            Me.dcN2_CanoneStab = New System.Data.DataColumn("N2_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_CanoneStab)
            Me.dcN3_FabbPrec = New System.Data.DataColumn("N3_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_FabbPrec)
            Me.dcN3_RendCat = New System.Data.DataColumn("N3_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_RendCat)
            Me.dcN3_RendRiv = New System.Data.DataColumn("N3_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_RendRiv)
            Me.dcN3_Utilizzo = New System.Data.DataColumn("N3_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Utilizzo)
            Me.dcN3_Giorni = New System.Data.DataColumn("N3_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Giorni)
            Me.dcN3_QuotaPos = New System.Data.DataColumn("N3_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_QuotaPos)
            Me.dcN3_CalcRid = New System.Data.DataColumn("N3_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_CalcRid)
            Me.dcN3_Canone = New System.Data.DataColumn("N3_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Canone)
            Me.dcN3_RedEff = New System.Data.DataColumn("N3_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_RedEff)
            Me.dcN3_CasiPar = New System.Data.DataColumn("N3_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_CasiPar)
            Me.dcN3_CedoSecca = New System.Data.DataColumn("N3_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_CedoSecca)
            Me.dcN3_EseImu = New System.Data.DataColumn("N3_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_EseImu)
            Me.dcN3_AltriDati = New System.Data.DataColumn("N3_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_AltriDati)
            Me.dcN3_SpeseMan = New System.Data.DataColumn("N3_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_SpeseMan)
            Me.dcN3_SpeMan = New System.Data.DataColumn("N3_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_SpeMan)
            Me.dcN3_QuoReMagQuoCan = New System.Data.DataColumn("N3_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_QuoReMagQuoCan)
            Me.dcN3_OpzCedoSecca = New System.Data.DataColumn("N3_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_OpzCedoSecca)
            Me.dcN3_CanoneStab = New System.Data.DataColumn("N3_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_CanoneStab)
            Me.dcN4_FabbPrec = New System.Data.DataColumn("N4_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_FabbPrec)
            Me.dcN4_RendCat = New System.Data.DataColumn("N4_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_RendCat)
            Me.dcN4_RendRiv = New System.Data.DataColumn("N4_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_RendRiv)
            Me.dcN4_Utilizzo = New System.Data.DataColumn("N4_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Utilizzo)
            Me.dcN4_Giorni = New System.Data.DataColumn("N4_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Giorni)
            Me.dcN4_QuotaPos = New System.Data.DataColumn("N4_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_QuotaPos)
            Me.dcN4_CalcRid = New System.Data.DataColumn("N4_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_CalcRid)
            Me.dcN4_Canone = New System.Data.DataColumn("N4_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Canone)
            Me.dcN4_RedEff = New System.Data.DataColumn("N4_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_RedEff)
            Me.dcN4_CasiPar = New System.Data.DataColumn("N4_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_CasiPar)
            Me.dcN4_EseImu = New System.Data.DataColumn("N4_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_EseImu)
            Me.dcN4_CedoSecca = New System.Data.DataColumn("N4_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_CedoSecca)
            Me.dcN4_AltriDati = New System.Data.DataColumn("N4_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_AltriDati)
            Me.dcN4_SpeseMan = New System.Data.DataColumn("N4_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_SpeseMan)
            Me.dcN4_SpeMan = New System.Data.DataColumn("N4_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_SpeMan)
            Me.dcN4_QuoReMagQuoCan = New System.Data.DataColumn("N4_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_QuoReMagQuoCan)
            Me.dcN4_OpzCedoSecca = New System.Data.DataColumn("N4_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_OpzCedoSecca)
            Me.dcN4_CanoneStab = New System.Data.DataColumn("N4_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_CanoneStab)
            Me.dcN5_FabbPrec = New System.Data.DataColumn("N5_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_FabbPrec)
            Me.dcN5_RendCat = New System.Data.DataColumn("N5_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_RendCat)
            Me.dcN5_RendRiv = New System.Data.DataColumn("N5_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_RendRiv)
            Me.dcN5_Utilizzo = New System.Data.DataColumn("N5_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Utilizzo)
            Me.dcN5_Giorni = New System.Data.DataColumn("N5_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Giorni)
            Me.dcN5_QuotaPos = New System.Data.DataColumn("N5_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_QuotaPos)
            Me.dcN5_CalcRid = New System.Data.DataColumn("N5_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_CalcRid)
            Me.dcN5_Canone = New System.Data.DataColumn("N5_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Canone)
            Me.dcN5_RedEff = New System.Data.DataColumn("N5_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_RedEff)
            Me.dcN5_CasiPar = New System.Data.DataColumn("N5_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_CasiPar)
            Me.dcN5_EseImu = New System.Data.DataColumn("N5_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_EseImu)
            Me.dcN5_CedoSecca = New System.Data.DataColumn("N5_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_CedoSecca)
            Me.dcN5_AltriDati = New System.Data.DataColumn("N5_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_AltriDati)
            Me.dcN5_SpeseMan = New System.Data.DataColumn("N5_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_SpeseMan)
            Me.dcN5_SpeMan = New System.Data.DataColumn("N5_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_SpeMan)
            Me.dcN5_QuoReMagQuoCan = New System.Data.DataColumn("N5_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_QuoReMagQuoCan)
            Me.dcN5_OpzCedoSecca = New System.Data.DataColumn("N5_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_OpzCedoSecca)
            Me.dcN5_CanoneStab = New System.Data.DataColumn("N5_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_CanoneStab)
            Me.dcN6_FabbPrec = New System.Data.DataColumn("N6_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_FabbPrec)
            Me.dcN6_RendCat = New System.Data.DataColumn("N6_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_RendCat)
            Me.dcN6_RendRiv = New System.Data.DataColumn("N6_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_RendRiv)
            Me.dcN6_Utilizzo = New System.Data.DataColumn("N6_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_Utilizzo)
            Me.dcN6_Giorni = New System.Data.DataColumn("N6_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_Giorni)
            Me.dcN6_QuotaPos = New System.Data.DataColumn("N6_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_QuotaPos)
            Me.dcN6_CalcRid = New System.Data.DataColumn("N6_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_CalcRid)
            Me.dcN6_Canone = New System.Data.DataColumn("N6_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_Canone)
            Me.dcN6_RedEff = New System.Data.DataColumn("N6_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_RedEff)
            Me.dcN6_CasiPar = New System.Data.DataColumn("N6_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_CasiPar)
            Me.dcN6_EseImu = New System.Data.DataColumn("N6_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_EseImu)
            Me.dcN6_CedoSecca = New System.Data.DataColumn("N6_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_CedoSecca)
            Me.dcN6_AltriDati = New System.Data.DataColumn("N6_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_AltriDati)
            Me.dcN6_SpeseMan = New System.Data.DataColumn("N6_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_SpeseMan)
            Me.dcN6_SpeMan = New System.Data.DataColumn("N6_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_SpeMan)
            Me.dcN6_QuoReMagQuoCan = New System.Data.DataColumn("N6_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_QuoReMagQuoCan)
            Me.dcN6_OpzCedoSecca = New System.Data.DataColumn("N6_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_OpzCedoSecca)
            Me.dcN6_CanoneStab = New System.Data.DataColumn("N6_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_CanoneStab)
            Me.dcN7_FabbPrec = New System.Data.DataColumn("N7_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_FabbPrec)
            Me.dcN7_RendCat = New System.Data.DataColumn("N7_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_RendCat)
            Me.dcN7_RendRiv = New System.Data.DataColumn("N7_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_RendRiv)
            Me.dcN7_Utilizzo = New System.Data.DataColumn("N7_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_Utilizzo)
            Me.dcN7_Giorni = New System.Data.DataColumn("N7_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_Giorni)
            Me.dcN7_QuotaPos = New System.Data.DataColumn("N7_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_QuotaPos)
            Me.dcN7_CalcRid = New System.Data.DataColumn("N7_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_CalcRid)
            Me.dcN7_Canone = New System.Data.DataColumn("N7_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_Canone)
            Me.dcN7_RedEff = New System.Data.DataColumn("N7_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_RedEff)
            Me.dcN7_CasiPar = New System.Data.DataColumn("N7_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_CasiPar)
            Me.dcN7_EseImu = New System.Data.DataColumn("N7_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_EseImu)
            Me.dcN7_CedoSecca = New System.Data.DataColumn("N7_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_CedoSecca)
            Me.dcN7_AltriDati = New System.Data.DataColumn("N7_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_AltriDati)
            Me.dcN7_SpeseMan = New System.Data.DataColumn("N7_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_SpeseMan)
            Me.dcN7_SpeMan = New System.Data.DataColumn("N7_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_SpeMan)
            Me.dcN7_QuoReMagQuoCan = New System.Data.DataColumn("N7_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_QuoReMagQuoCan)
            Me.dcN7_OpzCedoSecca = New System.Data.DataColumn("N7_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_OpzCedoSecca)
            Me.dcN7_CanoneStab = New System.Data.DataColumn("N7_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_CanoneStab)
            Me.dcN8_FabbPrec = New System.Data.DataColumn("N8_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_FabbPrec)
            Me.dcN8_RendCat = New System.Data.DataColumn("N8_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_RendCat)
            Me.dcN8_RendRiv = New System.Data.DataColumn("N8_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_RendRiv)
            Me.dcN8_Utilizzo = New System.Data.DataColumn("N8_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_Utilizzo)
            Me.dcN8_Giorni = New System.Data.DataColumn("N8_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_Giorni)
            Me.dcN8_QuotaPos = New System.Data.DataColumn("N8_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_QuotaPos)
            Me.dcN8_CalcRid = New System.Data.DataColumn("N8_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_CalcRid)
            Me.dcN8_Canone = New System.Data.DataColumn("N8_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_Canone)
            Me.dcN8_RedEff = New System.Data.DataColumn("N8_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_RedEff)
            Me.dcN8_CasiPar = New System.Data.DataColumn("N8_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_CasiPar)
            Me.dcN8_EseImu = New System.Data.DataColumn("N8_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_EseImu)
            Me.dcN8_CedoSecca = New System.Data.DataColumn("N8_CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_CedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_CedoSecca)
            Me.dcN8_AltriDati = New System.Data.DataColumn("N8_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_AltriDati)
            Me.dcN8_SpeseMan = New System.Data.DataColumn("N8_SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_SpeseMan)
            Me.dcN8_SpeMan = New System.Data.DataColumn("N8_SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_SpeMan)
            Me.dcN8_QuoReMagQuoCan = New System.Data.DataColumn("N8_QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_QuoReMagQuoCan.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_QuoReMagQuoCan)
            Me.dcN8_OpzCedoSecca = New System.Data.DataColumn("N8_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_OpzCedoSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_OpzCedoSecca)
            Me.dcN8_CanoneStab = New System.Data.DataColumn("N8_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_CanoneStab)
            Me.dcN1_Rigo = New System.Data.DataColumn("N1_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Rigo)
            Me.dcN1_DataEstr = New System.Data.DataColumn("N1_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN1_DataEstr)
            Me.dcN1_Serie = New System.Data.DataColumn("N1_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN1_Serie)
            Me.dcN1_NumEstr = New System.Data.DataColumn("N1_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN1_NumEstr)
            Me.dcN1_SottNum = New System.Data.DataColumn("N1_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN1_SottNum)
            Me.dcN1_CodComUffReg = New System.Data.DataColumn("N1_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN1_CodComUffReg)
            Me.dcN1_SubCod = New System.Data.DataColumn("N1_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_SubCod)
            Me.dcN1_ComUffReg = New System.Data.DataColumn("N1_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN1_ComUffReg)
            Me.dcN1_CodIdContr = New System.Data.DataColumn("N1_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN1_CodIdContr)
            Me.dcN1_No30GG = New System.Data.DataColumn("N1_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN1_No30GG)
            Me.dcN1_AnnoPresEstr = New System.Data.DataColumn("N1_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN1_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN1_AnnoPresEstr)
            Me.dcN2_Rigo = New System.Data.DataColumn("N2_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Rigo)
            Me.dcN2_DataEstr = New System.Data.DataColumn("N2_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN2_DataEstr)
            Me.dcN2_Serie = New System.Data.DataColumn("N2_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN2_Serie)
            Me.dcN2_NumEstr = New System.Data.DataColumn("N2_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN2_NumEstr)
            Me.dcN2_SottNum = New System.Data.DataColumn("N2_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN2_SottNum)
            Me.dcN2_CodComUffReg = New System.Data.DataColumn("N2_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN2_CodComUffReg)
            Me.dcN2_SubCod = New System.Data.DataColumn("N2_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_SubCod)
            Me.dcN2_ComUffReg = New System.Data.DataColumn("N2_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN2_ComUffReg)
            Me.dcN2_CodIdContr = New System.Data.DataColumn("N2_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN2_CodIdContr)
            Me.dcN2_No30GG = New System.Data.DataColumn("N2_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN2_No30GG)
            Me.dcN2_AnnoPresEstr = New System.Data.DataColumn("N2_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN2_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN2_AnnoPresEstr)
            Me.dcN3_Rigo = New System.Data.DataColumn("N3_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Rigo)
            Me.dcN3_DataEstr = New System.Data.DataColumn("N3_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN3_DataEstr)
            Me.dcN3_Serie = New System.Data.DataColumn("N3_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN3_Serie)
            Me.dcN3_NumEstr = New System.Data.DataColumn("N3_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN3_NumEstr)
            Me.dcN3_SottNum = New System.Data.DataColumn("N3_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN3_SottNum)
            Me.dcN3_CodComUffReg = New System.Data.DataColumn("N3_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN3_CodComUffReg)
            Me.dcN3_SubCod = New System.Data.DataColumn("N3_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_SubCod)
            Me.dcN3_ComUffReg = New System.Data.DataColumn("N3_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN3_ComUffReg)
            Me.dcN3_CodIdContr = New System.Data.DataColumn("N3_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN3_CodIdContr)
            Me.dcN3_No30GG = New System.Data.DataColumn("N3_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN3_No30GG)
            Me.dcN3_AnnoPresEstr = New System.Data.DataColumn("N3_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN3_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN3_AnnoPresEstr)
            Me.dcN4_Rigo = New System.Data.DataColumn("N4_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Rigo)
            Me.dcN4_DataEstr = New System.Data.DataColumn("N4_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN4_DataEstr)
            Me.dcN4_Serie = New System.Data.DataColumn("N4_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN4_Serie)
            Me.dcN4_NumEstr = New System.Data.DataColumn("N4_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN4_NumEstr)
            Me.dcN4_SottNum = New System.Data.DataColumn("N4_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN4_SottNum)
            Me.dcN4_CodComUffReg = New System.Data.DataColumn("N4_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN4_CodComUffReg)
            Me.dcN4_SubCod = New System.Data.DataColumn("N4_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_SubCod)
            Me.dcN4_ComUffReg = New System.Data.DataColumn("N4_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN4_ComUffReg)
            Me.dcN4_CodIdContr = New System.Data.DataColumn("N4_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN4_CodIdContr)
            Me.dcN4_No30GG = New System.Data.DataColumn("N4_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN4_No30GG)
            Me.dcN4_AnnoPresEstr = New System.Data.DataColumn("N4_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN4_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN4_AnnoPresEstr)
            Me.dcN5_Rigo = New System.Data.DataColumn("N5_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Rigo)
            Me.dcN5_DataEstr = New System.Data.DataColumn("N5_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN5_DataEstr)
            Me.dcN5_Serie = New System.Data.DataColumn("N5_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN5_Serie)
            Me.dcN5_NumEstr = New System.Data.DataColumn("N5_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN5_NumEstr)
            Me.dcN5_SottNum = New System.Data.DataColumn("N5_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN5_SottNum)
            Me.dcN5_CodComUffReg = New System.Data.DataColumn("N5_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN5_CodComUffReg)
            Me.dcN5_SubCod = New System.Data.DataColumn("N5_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_SubCod)
            Me.dcN5_ComUffReg = New System.Data.DataColumn("N5_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN5_ComUffReg)
            Me.dcN5_CodIdContr = New System.Data.DataColumn("N5_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN5_CodIdContr)
            Me.dcN5_No30GG = New System.Data.DataColumn("N5_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN5_No30GG)
            Me.dcN5_AnnoPresEstr = New System.Data.DataColumn("N5_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN5_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN5_AnnoPresEstr)
            Me.dcN6_Rigo = New System.Data.DataColumn("N6_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6_Rigo)
            Me.dcN6_DataEstr = New System.Data.DataColumn("N6_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN6_DataEstr)
            Me.dcN6_Serie = New System.Data.DataColumn("N6_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN6_Serie)
            Me.dcN6_NumEstr = New System.Data.DataColumn("N6_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN6_NumEstr)
            Me.dcN6_SottNum = New System.Data.DataColumn("N6_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN6_SottNum)
            Me.dcN6_CodComUffReg = New System.Data.DataColumn("N6_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN6_CodComUffReg)
            Me.dcN6_SubCod = New System.Data.DataColumn("N6_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_SubCod)
            Me.dcN6_ComUffReg = New System.Data.DataColumn("N6_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN6_ComUffReg)
            Me.dcN6_CodIdContr = New System.Data.DataColumn("N6_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN6_CodIdContr)
            Me.dcN6_No30GG = New System.Data.DataColumn("N6_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN6_No30GG)
            Me.dcN6_AnnoPresEstr = New System.Data.DataColumn("N6_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN6_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN6_AnnoPresEstr)
            Me.dcN7_Rigo = New System.Data.DataColumn("N7_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7_Rigo)
            Me.dcN7_DataEstr = New System.Data.DataColumn("N7_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN7_DataEstr)
            Me.dcN7_Serie = New System.Data.DataColumn("N7_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN7_Serie)
            Me.dcN7_NumEstr = New System.Data.DataColumn("N7_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN7_NumEstr)
            Me.dcN7_SottNum = New System.Data.DataColumn("N7_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN7_SottNum)
            Me.dcN7_CodComUffReg = New System.Data.DataColumn("N7_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN7_CodComUffReg)
            Me.dcN7_SubCod = New System.Data.DataColumn("N7_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_SubCod)
            Me.dcN7_ComUffReg = New System.Data.DataColumn("N7_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN7_ComUffReg)
            Me.dcN7_CodIdContr = New System.Data.DataColumn("N7_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN7_CodIdContr)
            Me.dcN7_No30GG = New System.Data.DataColumn("N7_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7_No30GG)
            Me.dcN7_AnnoPresEstr = New System.Data.DataColumn("N7_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN7_AnnoPresEstr)
            Me.dcN8_Rigo = New System.Data.DataColumn("N8_Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_Rigo)
            Me.dcN8_DataEstr = New System.Data.DataColumn("N8_DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_DataEstr.MaxLength = 8
            MyBase.Columns.Add(Me.dcN8_DataEstr)
            Me.dcN8_Serie = New System.Data.DataColumn("N8_Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_Serie.MaxLength = 2
            MyBase.Columns.Add(Me.dcN8_Serie)
            Me.dcN8_NumEstr = New System.Data.DataColumn("N8_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_NumEstr.MaxLength = 9
            MyBase.Columns.Add(Me.dcN8_NumEstr)
            Me.dcN8_SottNum = New System.Data.DataColumn("N8_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_SottNum.MaxLength = 3
            MyBase.Columns.Add(Me.dcN8_SottNum)
            Me.dcN8_CodComUffReg = New System.Data.DataColumn("N8_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(Me.dcN8_CodComUffReg)
            Me.dcN8_SubCod = New System.Data.DataColumn("N8_SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_SubCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_SubCod)
            Me.dcN8_ComUffReg = New System.Data.DataColumn("N8_ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_ComUffReg.MaxLength = 28
            MyBase.Columns.Add(Me.dcN8_ComUffReg)
            Me.dcN8_CodIdContr = New System.Data.DataColumn("N8_CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_CodIdContr.MaxLength = 17
            MyBase.Columns.Add(Me.dcN8_CodIdContr)
            Me.dcN8_No30GG = New System.Data.DataColumn("N8_No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_No30GG.MaxLength = 1
            MyBase.Columns.Add(Me.dcN8_No30GG)
            Me.dcN8_AnnoPresEstr = New System.Data.DataColumn("N8_AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN8_AnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(Me.dcN8_AnnoPresEstr)
            Me.dcRendRiv = New System.Data.DataColumn("RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRendRiv)
            Me.dcSpeMan = New System.Data.DataColumn("SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeMan)
            Me.dcRedEff = New System.Data.DataColumn("RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedEff)
            Me.dcImpon = New System.Data.DataColumn("Impon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpon)
            Me.dcCedoSecca21 = New System.Data.DataColumn("CedoSecca21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCedoSecca21)
            Me.dcCedoSecca19 = New System.Data.DataColumn("CedoSecca19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCedoSecca19)
            Me.dcAbPrinc = New System.Data.DataColumn("AbPrinc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAbPrinc)
            Me.dcImmNoLoc = New System.Data.DataColumn("ImmNoLoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImmNoLoc)
            Me.dcAbPrincNoIMU = New System.Data.DataColumn("AbPrincNoIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAbPrincNoIMU)
            Me.dcTerUrb = New System.Data.DataColumn("TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTerUrb)
            Me.dcStampaRed = New System.Data.DataColumn("StampaRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStampaRed)
            Me.dcIntStor = New System.Data.DataColumn("IntStor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIntStor.MaxLength = 1
            MyBase.Columns.Add(Me.dcIntStor)
            Me.dcDatVarImm = New System.Data.DataColumn("DatVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarImm)
            Me.dcOraVarImm = New System.Data.DataColumn("OraVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImm.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarImm)
            Me.dcAcquisto = New System.Data.DataColumn("Acquisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAcquisto.MaxLength = 8
            MyBase.Columns.Add(Me.dcAcquisto)
            Me.dcVendita = New System.Data.DataColumn("Vendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVendita.MaxLength = 8
            MyBase.Columns.Add(Me.dcVendita)
            Me.dcImmobileSeq = New System.Data.DataColumn("ImmobileSeq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImmobileSeq.MaxLength = 1
            MyBase.Columns.Add(Me.dcImmobileSeq)
            Me.dcEsenIrpef = New System.Data.DataColumn("EsenIrpef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsenIrpef.MaxLength = 1
            MyBase.Columns.Add(Me.dcEsenIrpef)
            Me.dcDatVarPoss = New System.Data.DataColumn("DatVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPoss.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarPoss)
            Me.dcOraVarPoss = New System.Data.DataColumn("OraVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPoss.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarPoss)
            Me.dcPercRid = New System.Data.DataColumn("PercRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPercRid)
            Me.dcCalcRid = New System.Data.DataColumn("CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcRid)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_236", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub
        
    End Class
    
End Class

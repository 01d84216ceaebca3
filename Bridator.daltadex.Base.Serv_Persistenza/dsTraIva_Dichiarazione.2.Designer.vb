Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            Me.dcKeyDic.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcSubIns = New System.Data.DataColumn("SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSubIns.MaxLength = 1
            Me.Columns.Add(Me.dcSubIns)
            Me.dcRegime = New System.Data.DataColumn("Regime", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcRegime.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcRegime)
            Me.dcPrgForn = New System.Data.DataColumn("PrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn.MaxLength = 3
            Me.dcPrgForn.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgForn)
            Me.dcCodCaf = New System.Data.DataColumn("CodCaf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCaf.MaxLength = 3
            Me.dcCodCaf.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCodCaf)
            Me.dcDatConsegna = New System.Data.DataColumn("DatConsegna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatConsegna.MaxLength = 8
            Me.dcDatConsegna.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcDatConsegna)
            Me.dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCodAnag)
            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDich.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcPrgTipoDichRed = New System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcReddIrap = New System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcReddIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcReddIrap)
            Me.dcPrgTipoDichIrap = New System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcTipoDichSemp770 = New System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCorrIntParz770)
            Me.dcTipoDichIrap = New System.Data.DataColumn("TipoDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichIrap)
            Me.dcTipoDichCNM = New System.Data.DataColumn("TipoDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichCNM)
            Me.dcImpDal = New System.Data.DataColumn("ImpDal", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpDal.MaxLength = 8
            Me.dcImpDal.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcImpDal)
            Me.dcImpAl = New System.Data.DataColumn("ImpAl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpAl.MaxLength = 8
            Me.dcImpAl.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcImpAl)
            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.dcSimulazione.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcPrgTipoDichCNM = New System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcSocFuse = New System.Data.DataColumn("SocFuse", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSocFuse.MaxLength = 1
            Me.dcSocFuse.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcSocFuse)
            Me.dcRettPres = New System.Data.DataColumn("RettPres", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRettPres.MaxLength = 1
            Me.Columns.Add(Me.dcRettPres)
            Me.dcFisDiv = New System.Data.DataColumn("FisDiv", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFisDiv)
            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Me.dcCodFis.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCodFis)
            Me.dcParIva = New System.Data.DataColumn("ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            Me.Columns.Add(Me.dcParIva)
            Me.dcArtig = New System.Data.DataColumn("Artig", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcArtig.MaxLength = 1
            Me.Columns.Add(Me.dcArtig)
            Me.dcAmmStr = New System.Data.DataColumn("AmmStr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAmmStr.MaxLength = 1
            Me.Columns.Add(Me.dcAmmStr)
            Me.dcEMail = New System.Data.DataColumn("EMail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEMail.MaxLength = 50
            Me.Columns.Add(Me.dcEMail)
            Me.dcCodEst = New System.Data.DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            Me.Columns.Add(Me.dcCodEst)
            Me.dcDesEst = New System.Data.DataColumn("DesEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDesEst.MaxLength = 24
            Me.Columns.Add(Me.dcDesEst)
            Me.dcNumIdIva = New System.Data.DataColumn("NumIdIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumIdIva.MaxLength = 20
            Me.Columns.Add(Me.dcNumIdIva)
            Me.dcCognome = New System.Data.DataColumn("Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 24
            Me.Columns.Add(Me.dcCognome)
            Me.dcNome = New System.Data.DataColumn("Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            Me.Columns.Add(Me.dcNome)
            Me.dcDatNas = New System.Data.DataColumn("DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            Me.Columns.Add(Me.dcDatNas)
            Me.dcSesso = New System.Data.DataColumn("Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSesso.MaxLength = 1
            Me.Columns.Add(Me.dcSesso)
            Me.dcCodComNas = New System.Data.DataColumn("CodComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNas.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNas)
            Me.dcComNas = New System.Data.DataColumn("ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 40
            Me.Columns.Add(Me.dcComNas)
            Me.dcProNas = New System.Data.DataColumn("ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            Me.Columns.Add(Me.dcProNas)
            Me.dcRagSoc = New System.Data.DataColumn("RagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSoc.MaxLength = 60
            Me.Columns.Add(Me.dcRagSoc)
            Me.dcNatura = New System.Data.DataColumn("Natura", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNatura)
            Me.dcIndFis = New System.Data.DataColumn("IndFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndFis.MaxLength = 30
            Me.Columns.Add(Me.dcIndFis)
            Me.dcCapFis = New System.Data.DataColumn("CapFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapFis.MaxLength = 5
            Me.Columns.Add(Me.dcCapFis)
            Me.dcCodComFis = New System.Data.DataColumn("CodComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFis.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFis)
            Me.dcComFis = New System.Data.DataColumn("ComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComFis.MaxLength = 28
            Me.Columns.Add(Me.dcComFis)
            Me.dcProFis = New System.Data.DataColumn("ProFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProFis.MaxLength = 2
            Me.Columns.Add(Me.dcProFis)
            Me.dcCodComFor = New System.Data.DataColumn("CodComFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFor.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFor)
            Me.dcComFor = New System.Data.DataColumn("ComFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComFor.MaxLength = 28
            Me.Columns.Add(Me.dcComFor)
            Me.dcProFor = New System.Data.DataColumn("ProFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProFor.MaxLength = 2
            Me.Columns.Add(Me.dcProFor)
            Me.dcIndFor = New System.Data.DataColumn("IndFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndFor.MaxLength = 30
            Me.Columns.Add(Me.dcIndFor)
            Me.dcCapFor = New System.Data.DataColumn("CapFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapFor.MaxLength = 5
            Me.Columns.Add(Me.dcCapFor)
            Me.dcTelefono = New System.Data.DataColumn("Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefono.MaxLength = 14
            Me.Columns.Add(Me.dcTelefono)
            Me.dcFax = New System.Data.DataColumn("Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFax.MaxLength = 14
            Me.Columns.Add(Me.dcFax)
            Me.dcDataCes = New System.Data.DataColumn("DataCes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDataCes.MaxLength = 8
            Me.Columns.Add(Me.dcDataCes)
            Me.dcCodAnaD = New System.Data.DataColumn("CodAnaD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaD.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaD)
            Me.dcDatVarCarD = New System.Data.DataColumn("DatVarCarD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarD.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarD)
            Me.dcOraVarCarD = New System.Data.DataColumn("OraVarCarD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarD.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarD)
            Me.dcDatVarAnaD = New System.Data.DataColumn("DatVarAnaD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaD.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaD)
            Me.dcOraVarAnaD = New System.Data.DataColumn("OraVarAnaD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaD.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaD)
            Me.dcCodFisD = New System.Data.DataColumn("CodFisD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisD.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisD)
            Me.dcCodFisSoc = New System.Data.DataColumn("CodFisSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisSoc.MaxLength = 11
            Me.Columns.Add(Me.dcCodFisSoc)
            Me.dcCodCar = New System.Data.DataColumn("CodCar", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCodCar)
            Me.dcArt74b = New System.Data.DataColumn("Art74b", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcArt74b.MaxLength = 1
            Me.Columns.Add(Me.dcArt74b)
            Me.dcDatIniProc = New System.Data.DataColumn("DatIniProc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatIniProc.MaxLength = 8
            Me.Columns.Add(Me.dcDatIniProc)
            Me.dcDatFinProc = New System.Data.DataColumn("DatFinProc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatFinProc.MaxLength = 8
            Me.Columns.Add(Me.dcDatFinProc)
            Me.dcNoTerm = New System.Data.DataColumn("NoTerm", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTerm.MaxLength = 1
            Me.Columns.Add(Me.dcNoTerm)
            Me.dcCognomeD = New System.Data.DataColumn("CognomeD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeD.MaxLength = 24
            Me.Columns.Add(Me.dcCognomeD)
            Me.dcNomeD = New System.Data.DataColumn("NomeD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeD.MaxLength = 20
            Me.Columns.Add(Me.dcNomeD)
            Me.dcSessoD = New System.Data.DataColumn("SessoD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoD.MaxLength = 1
            Me.Columns.Add(Me.dcSessoD)
            Me.dcDatNasD = New System.Data.DataColumn("DatNasD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasD.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasD)
            Me.dcCodComNasD = New System.Data.DataColumn("CodComNasD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasD.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasD)
            Me.dcComNasD = New System.Data.DataColumn("ComNasD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasD.MaxLength = 40
            Me.Columns.Add(Me.dcComNasD)
            Me.dcProNasD = New System.Data.DataColumn("ProNasD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasD.MaxLength = 2
            Me.Columns.Add(Me.dcProNasD)
            Me.dcTelefonoD = New System.Data.DataColumn("TelefonoD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoD.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoD)
            Me.dcCodEstD = New System.Data.DataColumn("CodEstD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstD.MaxLength = 3
            Me.Columns.Add(Me.dcCodEstD)
            Me.dcDesEstD = New System.Data.DataColumn("DesEstD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDesEstD.MaxLength = 24
            Me.Columns.Add(Me.dcDesEstD)
            Me.dcStatoFedD = New System.Data.DataColumn("StatoFedD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcStatoFedD.MaxLength = 24
            Me.Columns.Add(Me.dcStatoFedD)
            Me.dcLocResD = New System.Data.DataColumn("LocResD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLocResD.MaxLength = 24
            Me.Columns.Add(Me.dcLocResD)
            Me.dcIndEstD = New System.Data.DataColumn("IndEstD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndEstD.MaxLength = 35
            Me.Columns.Add(Me.dcIndEstD)
            Me.dcDatNomina = New System.Data.DataColumn("DatNomina", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNomina.MaxLength = 8
            Me.Columns.Add(Me.dcDatNomina)
            Me.dcScaForn = New System.Data.DataColumn("ScaForn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaForn.MaxLength = 1
            Me.Columns.Add(Me.dcScaForn)
            Me.dcIndFisF = New System.Data.DataColumn("IndFisF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndFisF.MaxLength = 30
            Me.Columns.Add(Me.dcIndFisF)
            Me.dcCapFisF = New System.Data.DataColumn("CapFisF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapFisF.MaxLength = 5
            Me.Columns.Add(Me.dcCapFisF)
            Me.dcCodComFisF = New System.Data.DataColumn("CodComFisF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFisF.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFisF)
            Me.dcComFisF = New System.Data.DataColumn("ComFisF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComFisF.MaxLength = 28
            Me.Columns.Add(Me.dcComFisF)
            Me.dcProFisF = New System.Data.DataColumn("ProFisF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProFisF.MaxLength = 2
            Me.Columns.Add(Me.dcProFisF)
            Me.dcNonInviareMail = New System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(Me.dcNonInviareMail)
            Me.dcMailInviataDich = New System.Data.DataColumn("MailInviataDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataDich.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataDich)
            Me.dcMailInviata26LP = New System.Data.DataColumn("MailInviata26LP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviata26LP.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviata26LP)
            Me.dcMailInviataTrasSog = New System.Data.DataColumn("MailInviataTrasSog", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataTrasSog.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataTrasSog)
            Me.dcMailInviataImpTel = New System.Data.DataColumn("MailInviataImpTel", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataImpTel.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataImpTel)
            Me.dcStampaScar = New System.Data.DataColumn("StampaScar", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStampaScar)
            Me.dcCodAnaInc = New System.Data.DataColumn("CodAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc)
            Me.dcDatVarCarInc = New System.Data.DataColumn("DatVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc)
            Me.dcOraVarCarInc = New System.Data.DataColumn("OraVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc)
            Me.dcDatVarAnaInc = New System.Data.DataColumn("DatVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc)
            Me.dcOraVarAnaInc = New System.Data.DataColumn("OraVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc)
            Me.dcCodFisInc = New System.Data.DataColumn("CodFisInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc)
            Me.dcCognomeInc = New System.Data.DataColumn("CognomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc)
            Me.dcNomeInc = New System.Data.DataColumn("NomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc)
            Me.dcSessoInc = New System.Data.DataColumn("SessoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc)
            Me.dcDatNasInc = New System.Data.DataColumn("DatNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc)
            Me.dcCodComNasInc = New System.Data.DataColumn("CodComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc)
            Me.dcComNasInc = New System.Data.DataColumn("ComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc)
            Me.dcProNasInc = New System.Data.DataColumn("ProNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc)
            Me.dcTipoSoggInc = New System.Data.DataColumn("TipoSoggInc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc)
            Me.dcCodComResInc = New System.Data.DataColumn("CodComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc)
            Me.dcComResInc = New System.Data.DataColumn("ComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc)
            Me.dcProResInc = New System.Data.DataColumn("ProResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc)
            Me.dcIndResInc = New System.Data.DataColumn("IndResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc)
            Me.dcCapResInc = New System.Data.DataColumn("CapResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc)
            Me.dcTelefonoInc = New System.Data.DataColumn("TelefonoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc)
            Me.dcCodAnaInc2 = New System.Data.DataColumn("CodAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc2.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc2)
            Me.dcDatVarCarInc2 = New System.Data.DataColumn("DatVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc2)
            Me.dcOraVarCarInc2 = New System.Data.DataColumn("OraVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc2)
            Me.dcDatVarAnaInc2 = New System.Data.DataColumn("DatVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc2)
            Me.dcOraVarAnaInc2 = New System.Data.DataColumn("OraVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc2)
            Me.dcCodFisInc2 = New System.Data.DataColumn("CodFisInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc2.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc2)
            Me.dcCognomeInc2 = New System.Data.DataColumn("CognomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc2.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc2)
            Me.dcNomeInc2 = New System.Data.DataColumn("NomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc2.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc2)
            Me.dcSessoInc2 = New System.Data.DataColumn("SessoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc2.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc2)
            Me.dcDatNasInc2 = New System.Data.DataColumn("DatNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc2)
            Me.dcCodComNasInc2 = New System.Data.DataColumn("CodComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc2)
            Me.dcComNasInc2 = New System.Data.DataColumn("ComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc2.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc2)
            Me.dcProNasInc2 = New System.Data.DataColumn("ProNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc2.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc2)
            Me.dcTipoSoggInc2 = New System.Data.DataColumn("TipoSoggInc2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc2)
            Me.dcCodComResInc2 = New System.Data.DataColumn("CodComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc2)
            Me.dcComResInc2 = New System.Data.DataColumn("ComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc2.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc2)
            Me.dcProResInc2 = New System.Data.DataColumn("ProResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc2.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc2)
            Me.dcIndResInc2 = New System.Data.DataColumn("IndResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc2.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc2)
            Me.dcCapResInc2 = New System.Data.DataColumn("CapResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc2.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc2)
            Me.dcTelefonoInc2 = New System.Data.DataColumn("TelefonoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc2.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc2)
            Me.dcCodAnaInc3 = New System.Data.DataColumn("CodAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc3.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc3)
            Me.dcDatVarCarInc3 = New System.Data.DataColumn("DatVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc3)
            Me.dcOraVarCarInc3 = New System.Data.DataColumn("OraVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc3.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc3)
            Me.dcDatVarAnaInc3 = New System.Data.DataColumn("DatVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc3)
            Me.dcOraVarAnaInc3 = New System.Data.DataColumn("OraVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc3.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc3)
            Me.dcCodFisInc3 = New System.Data.DataColumn("CodFisInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc3.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc3)
            Me.dcCognomeInc3 = New System.Data.DataColumn("CognomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc3.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc3)
            Me.dcNomeInc3 = New System.Data.DataColumn("NomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc3.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc3)
            Me.dcSessoInc3 = New System.Data.DataColumn("SessoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc3.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc3)
            Me.dcDatNasInc3 = New System.Data.DataColumn("DatNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc3)
            Me.dcCodComNasInc3 = New System.Data.DataColumn("CodComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc3)
            Me.dcComNasInc3 = New System.Data.DataColumn("ComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc3.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc3)
            Me.dcProNasInc3 = New System.Data.DataColumn("ProNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc3.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc3)
            Me.dcTipoSoggInc3 = New System.Data.DataColumn("TipoSoggInc3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc3)
            Me.dcCodComResInc3 = New System.Data.DataColumn("CodComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc3)
            Me.dcComResInc3 = New System.Data.DataColumn("ComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc3.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc3)
            Me.dcProResInc3 = New System.Data.DataColumn("ProResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc3.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc3)
            Me.dcIndResInc3 = New System.Data.DataColumn("IndResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc3.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc3)
            Me.dcCapResInc3 = New System.Data.DataColumn("CapResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc3.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc3)
            Me.dcTelefonoInc3 = New System.Data.DataColumn("TelefonoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc3.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc3)
            Me.dcCodAnaInc4 = New System.Data.DataColumn("CodAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc4.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc4)
            Me.dcDatVarCarInc4 = New System.Data.DataColumn("DatVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc4)
            Me.dcOraVarCarInc4 = New System.Data.DataColumn("OraVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc4.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc4)
            Me.dcDatVarAnaInc4 = New System.Data.DataColumn("DatVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc4)
            Me.dcOraVarAnaInc4 = New System.Data.DataColumn("OraVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc4.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc4)
            Me.dcCodFisInc4 = New System.Data.DataColumn("CodFisInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc4.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc4)
            Me.dcCognomeInc4 = New System.Data.DataColumn("CognomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc4.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc4)
            Me.dcNomeInc4 = New System.Data.DataColumn("NomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc4.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc4)
            Me.dcSessoInc4 = New System.Data.DataColumn("SessoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc4.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc4)
            Me.dcDatNasInc4 = New System.Data.DataColumn("DatNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc4)
            Me.dcCodComNasInc4 = New System.Data.DataColumn("CodComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc4)
            Me.dcComNasInc4 = New System.Data.DataColumn("ComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc4.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc4)
            Me.dcProNasInc4 = New System.Data.DataColumn("ProNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc4.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc4)
            Me.dcTipoSoggInc4 = New System.Data.DataColumn("TipoSoggInc4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc4)
            Me.dcCodComResInc4 = New System.Data.DataColumn("CodComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc4)
            Me.dcComResInc4 = New System.Data.DataColumn("ComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc4.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc4)
            Me.dcProResInc4 = New System.Data.DataColumn("ProResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc4.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc4)
            Me.dcIndResInc4 = New System.Data.DataColumn("IndResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc4.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc4)
            Me.dcCapResInc4 = New System.Data.DataColumn("CapResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc4.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc4)
            Me.dcTelefonoInc4 = New System.Data.DataColumn("TelefonoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc4.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc4)
            Me.dcCodAnaInc5 = New System.Data.DataColumn("CodAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc5.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc5)
            Me.dcDatVarCarInc5 = New System.Data.DataColumn("DatVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc5)
            Me.dcOraVarCarInc5 = New System.Data.DataColumn("OraVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc5.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc5)
            Me.dcDatVarAnaInc5 = New System.Data.DataColumn("DatVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc5)
            Me.dcOraVarAnaInc5 = New System.Data.DataColumn("OraVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc5.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc5)
            Me.dcCodFisInc5 = New System.Data.DataColumn("CodFisInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc5.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc5)
            Me.dcCognomeInc5 = New System.Data.DataColumn("CognomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc5.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc5)
            Me.dcNomeInc5 = New System.Data.DataColumn("NomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc5.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc5)
            Me.dcSessoInc5 = New System.Data.DataColumn("SessoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc5.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc5)
            Me.dcDatNasInc5 = New System.Data.DataColumn("DatNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc5)
            Me.dcCodComNasInc5 = New System.Data.DataColumn("CodComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc5)
            Me.dcComNasInc5 = New System.Data.DataColumn("ComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc5.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc5)
            Me.dcProNasInc5 = New System.Data.DataColumn("ProNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc5.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc5)
            Me.dcTipoSoggInc5 = New System.Data.DataColumn("TipoSoggInc5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc5)
            Me.dcCodComResInc5 = New System.Data.DataColumn("CodComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc5)
            Me.dcComResInc5 = New System.Data.DataColumn("ComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc5.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc5)
            Me.dcProResInc5 = New System.Data.DataColumn("ProResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc5.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc5)
            Me.dcIndResInc5 = New System.Data.DataColumn("IndResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc5.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc5)
            Me.dcCapResInc5 = New System.Data.DataColumn("CapResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc5.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc5)
            Me.dcTelefonoInc5 = New System.Data.DataColumn("TelefonoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc5.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc5)
            Me.dcCodAnaSocD = New System.Data.DataColumn("CodAnaSocD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaSocD.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaSocD)
            Me.dcDenSocDic = New System.Data.DataColumn("DenSocDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDenSocDic.MaxLength = 60
            Me.Columns.Add(Me.dcDenSocDic)
            Me.dcMailInviataSaldo = New System.Data.DataColumn("MailInviataSaldo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataSaldo.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataSaldo)
            Me.dcMailInviataCirc = New System.Data.DataColumn("MailInviataCirc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataCirc.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataCirc)
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            Me.dcVariazioneCF = New System.Data.DataColumn("VariazioneCF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVariazioneCF)
            Me.dcStartUp = New System.Data.DataColumn("StartUp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcStartUp.MaxLength = 1
            Me.Columns.Add(Me.dcStartUp)
            Me.dcStatoTelDichIva = New System.Data.DataColumn("StatoTelDichIva", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichIva)
            Me.dcStatoTelDichIva26 = New System.Data.DataColumn("StatoTelDichIva26", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichIva26)
            Me.dcStatoTelDichIva74 = New System.Data.DataColumn("StatoTelDichIva74", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichIva74)
            Me.dcMailInviataVers = New System.Data.DataColumn("MailInviataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVers.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVers)
            Me.dcCodCafCassFisc = New System.Data.DataColumn("CodCafCassFisc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCafCassFisc.MaxLength = 3
            Me.Columns.Add(Me.dcCodCafCassFisc)
            Me.dcStatoOTPImpTelIva = New System.Data.DataColumn("StatoOTPImpTelIva", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPImpTelIva)
            Me.dcDatIniAtt = New System.Data.DataColumn("DatIniAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatIniAtt.MaxLength = 8
            Me.Columns.Add(Me.dcDatIniAtt)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_001", New System.Data.DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc}, true))
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcKeyDic As Global.System.Data.DataColumn
        
        Private dcKeyRagSoc As Global.System.Data.DataColumn
        
        Private dcKeyCodFis As Global.System.Data.DataColumn
        
        Private dcSubIns As Global.System.Data.DataColumn
        
        Private dcRegime As Global.System.Data.DataColumn
        
        Private dcPrgForn As Global.System.Data.DataColumn
        
        Private dcCodCaf As Global.System.Data.DataColumn
        
        Private dcDatConsegna As Global.System.Data.DataColumn
        
        Private dcCodAnag As Global.System.Data.DataColumn
        
        Private dcTipoDich As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichRed As Global.System.Data.DataColumn
        
        Private dcReddIrap As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichIrap As Global.System.Data.DataColumn
        
        Private dcTipoDichSemp770 As Global.System.Data.DataColumn
        
        Private dcCorrIntParz770 As Global.System.Data.DataColumn
        
        Private dcTipoDichIrap As Global.System.Data.DataColumn
        
        Private dcTipoDichCNM As Global.System.Data.DataColumn
        
        Private dcImpDal As Global.System.Data.DataColumn
        
        Private dcImpAl As Global.System.Data.DataColumn
        
        Private dcSimulazione As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichCNM As Global.System.Data.DataColumn
        
        Private dcSocFuse As Global.System.Data.DataColumn
        
        Private dcRettPres As Global.System.Data.DataColumn
        
        Private dcFisDiv As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcParIva As Global.System.Data.DataColumn
        
        Private dcArtig As Global.System.Data.DataColumn
        
        Private dcAmmStr As Global.System.Data.DataColumn
        
        Private dcEMail As Global.System.Data.DataColumn
        
        Private dcCodEst As Global.System.Data.DataColumn
        
        Private dcDesEst As Global.System.Data.DataColumn
        
        Private dcNumIdIva As Global.System.Data.DataColumn
        
        Private dcCognome As Global.System.Data.DataColumn
        
        Private dcNome As Global.System.Data.DataColumn
        
        Private dcDatNas As Global.System.Data.DataColumn
        
        Private dcSesso As Global.System.Data.DataColumn
        
        Private dcCodComNas As Global.System.Data.DataColumn
        
        Private dcComNas As Global.System.Data.DataColumn
        
        Private dcProNas As Global.System.Data.DataColumn
        
        Private dcRagSoc As Global.System.Data.DataColumn
        
        Private dcNatura As Global.System.Data.DataColumn
        
        Private dcIndFis As Global.System.Data.DataColumn
        
        Private dcCapFis As Global.System.Data.DataColumn
        
        Private dcCodComFis As Global.System.Data.DataColumn
        
        Private dcComFis As Global.System.Data.DataColumn
        
        Private dcProFis As Global.System.Data.DataColumn
        
        Private dcCodComFor As Global.System.Data.DataColumn
        
        Private dcComFor As Global.System.Data.DataColumn
        
        Private dcProFor As Global.System.Data.DataColumn
        
        Private dcIndFor As Global.System.Data.DataColumn
        
        Private dcCapFor As Global.System.Data.DataColumn
        
        Private dcTelefono As Global.System.Data.DataColumn
        
        Private dcFax As Global.System.Data.DataColumn
        
        Private dcDataCes As Global.System.Data.DataColumn
        
        Private dcCodAnaD As Global.System.Data.DataColumn
        
        Private dcDatVarCarD As Global.System.Data.DataColumn
        
        Private dcOraVarCarD As Global.System.Data.DataColumn
        
        Private dcDatVarAnaD As Global.System.Data.DataColumn
        
        Private dcOraVarAnaD As Global.System.Data.DataColumn
        
        Private dcCodFisD As Global.System.Data.DataColumn
        
        Private dcCodFisSoc As Global.System.Data.DataColumn
        
        Private dcCodCar As Global.System.Data.DataColumn
        
        Private dcArt74b As Global.System.Data.DataColumn
        
        Private dcDatIniProc As Global.System.Data.DataColumn
        
        Private dcDatFinProc As Global.System.Data.DataColumn
        
        Private dcNoTerm As Global.System.Data.DataColumn
        
        Private dcCognomeD As Global.System.Data.DataColumn
        
        Private dcNomeD As Global.System.Data.DataColumn
        
        Private dcSessoD As Global.System.Data.DataColumn
        
        Private dcDatNasD As Global.System.Data.DataColumn
        
        Private dcCodComNasD As Global.System.Data.DataColumn
        
        Private dcComNasD As Global.System.Data.DataColumn
        
        Private dcProNasD As Global.System.Data.DataColumn
        
        Private dcTelefonoD As Global.System.Data.DataColumn
        
        Private dcCodEstD As Global.System.Data.DataColumn
        
        Private dcDesEstD As Global.System.Data.DataColumn
        
        Private dcStatoFedD As Global.System.Data.DataColumn
        
        Private dcLocResD As Global.System.Data.DataColumn
        
        Private dcIndEstD As Global.System.Data.DataColumn
        
        Private dcDatNomina As Global.System.Data.DataColumn
        
        Private dcScaForn As Global.System.Data.DataColumn
        
        Private dcIndFisF As Global.System.Data.DataColumn
        
        Private dcCapFisF As Global.System.Data.DataColumn
        
        Private dcCodComFisF As Global.System.Data.DataColumn
        
        Private dcComFisF As Global.System.Data.DataColumn
        
        Private dcProFisF As Global.System.Data.DataColumn
        
        Private dcNonInviareMail As Global.System.Data.DataColumn
        
        Private dcMailInviataDich As Global.System.Data.DataColumn
        
        Private dcMailInviata26LP As Global.System.Data.DataColumn
        
        Private dcMailInviataTrasSog As Global.System.Data.DataColumn
        
        Private dcMailInviataImpTel As Global.System.Data.DataColumn
        
        Private dcStampaScar As Global.System.Data.DataColumn
        
        Private dcCodAnaInc As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc As Global.System.Data.DataColumn
        
        Private dcCodFisInc As Global.System.Data.DataColumn
        
        Private dcCognomeInc As Global.System.Data.DataColumn
        
        Private dcNomeInc As Global.System.Data.DataColumn
        
        Private dcSessoInc As Global.System.Data.DataColumn
        
        Private dcDatNasInc As Global.System.Data.DataColumn
        
        Private dcCodComNasInc As Global.System.Data.DataColumn
        
        Private dcComNasInc As Global.System.Data.DataColumn
        
        Private dcProNasInc As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc As Global.System.Data.DataColumn
        
        Private dcCodComResInc As Global.System.Data.DataColumn
        
        Private dcComResInc As Global.System.Data.DataColumn
        
        Private dcProResInc As Global.System.Data.DataColumn
        
        Private dcIndResInc As Global.System.Data.DataColumn
        
        Private dcCapResInc As Global.System.Data.DataColumn
        
        Private dcTelefonoInc As Global.System.Data.DataColumn
        
        Private dcCodAnaInc2 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc2 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc2 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc2 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc2 As Global.System.Data.DataColumn
        
        Private dcCodFisInc2 As Global.System.Data.DataColumn
        
        Private dcCognomeInc2 As Global.System.Data.DataColumn
        
        Private dcNomeInc2 As Global.System.Data.DataColumn
        
        Private dcSessoInc2 As Global.System.Data.DataColumn
        
        Private dcDatNasInc2 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc2 As Global.System.Data.DataColumn
        
        Private dcComNasInc2 As Global.System.Data.DataColumn
        
        Private dcProNasInc2 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc2 As Global.System.Data.DataColumn
        
        Private dcCodComResInc2 As Global.System.Data.DataColumn
        
        Private dcComResInc2 As Global.System.Data.DataColumn
        
        Private dcProResInc2 As Global.System.Data.DataColumn
        
        Private dcIndResInc2 As Global.System.Data.DataColumn
        
        Private dcCapResInc2 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc2 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc3 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc3 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc3 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc3 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc3 As Global.System.Data.DataColumn
        
        Private dcCodFisInc3 As Global.System.Data.DataColumn
        
        Private dcCognomeInc3 As Global.System.Data.DataColumn
        
        Private dcNomeInc3 As Global.System.Data.DataColumn
        
        Private dcSessoInc3 As Global.System.Data.DataColumn
        
        Private dcDatNasInc3 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc3 As Global.System.Data.DataColumn
        
        Private dcComNasInc3 As Global.System.Data.DataColumn
        
        Private dcProNasInc3 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc3 As Global.System.Data.DataColumn
        
        Private dcCodComResInc3 As Global.System.Data.DataColumn
        
        Private dcComResInc3 As Global.System.Data.DataColumn
        
        Private dcProResInc3 As Global.System.Data.DataColumn
        
        Private dcIndResInc3 As Global.System.Data.DataColumn
        
        Private dcCapResInc3 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc3 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc4 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc4 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc4 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc4 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc4 As Global.System.Data.DataColumn
        
        Private dcCodFisInc4 As Global.System.Data.DataColumn
        
        Private dcCognomeInc4 As Global.System.Data.DataColumn
        
        Private dcNomeInc4 As Global.System.Data.DataColumn
        
        Private dcSessoInc4 As Global.System.Data.DataColumn
        
        Private dcDatNasInc4 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc4 As Global.System.Data.DataColumn
        
        Private dcComNasInc4 As Global.System.Data.DataColumn
        
        Private dcProNasInc4 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc4 As Global.System.Data.DataColumn
        
        Private dcCodComResInc4 As Global.System.Data.DataColumn
        
        Private dcComResInc4 As Global.System.Data.DataColumn
        
        Private dcProResInc4 As Global.System.Data.DataColumn
        
        Private dcIndResInc4 As Global.System.Data.DataColumn
        
        Private dcCapResInc4 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc4 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc5 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc5 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc5 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc5 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc5 As Global.System.Data.DataColumn
        
        Private dcCodFisInc5 As Global.System.Data.DataColumn
        
        Private dcCognomeInc5 As Global.System.Data.DataColumn
        
        Private dcNomeInc5 As Global.System.Data.DataColumn
        
        Private dcSessoInc5 As Global.System.Data.DataColumn
        
        Private dcDatNasInc5 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc5 As Global.System.Data.DataColumn
        
        Private dcComNasInc5 As Global.System.Data.DataColumn
        
        Private dcProNasInc5 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc5 As Global.System.Data.DataColumn
        
        Private dcCodComResInc5 As Global.System.Data.DataColumn
        
        Private dcComResInc5 As Global.System.Data.DataColumn
        
        Private dcProResInc5 As Global.System.Data.DataColumn
        
        Private dcIndResInc5 As Global.System.Data.DataColumn
        
        Private dcCapResInc5 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc5 As Global.System.Data.DataColumn
        
        Private dcCodAnaSocD As Global.System.Data.DataColumn
        
        Private dcDenSocDic As Global.System.Data.DataColumn
        
        Private dcMailInviataSaldo As Global.System.Data.DataColumn
        
        Private dcMailInviataCirc As Global.System.Data.DataColumn
        
        Private dcForzaDati As Global.System.Data.DataColumn
        
        Private dcVariazioneCF As Global.System.Data.DataColumn
        
        Private dcStartUp As Global.System.Data.DataColumn
        
        Private dcStatoTelDichIva As Global.System.Data.DataColumn
        
        Private dcStatoTelDichIva26 As Global.System.Data.DataColumn
        
        Private dcStatoTelDichIva74 As Global.System.Data.DataColumn
        
        Private dcMailInviataVers As Global.System.Data.DataColumn
        
        Private dcCodCafCassFisc As Global.System.Data.DataColumn
        
        Private dcStatoOTPImpTelIva As Global.System.Data.DataColumn
        
        Private dcDatIniAtt As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcSubIns = MyBase.Columns("SubIns")
            Me.dcRegime = MyBase.Columns("Regime")
            Me.dcPrgForn = MyBase.Columns("PrgForn")
            Me.dcCodCaf = MyBase.Columns("CodCaf")
            Me.dcDatConsegna = MyBase.Columns("DatConsegna")
            Me.dcCodAnag = MyBase.Columns("CodAnag")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            Me.dcReddIrap = MyBase.Columns("ReddIrap")
            Me.dcPrgTipoDichIrap = MyBase.Columns("PrgTipoDichIrap")
            Me.dcTipoDichSemp770 = MyBase.Columns("TipoDichSemp770")
            Me.dcCorrIntParz770 = MyBase.Columns("CorrIntParz770")
            Me.dcTipoDichIrap = MyBase.Columns("TipoDichIrap")
            Me.dcTipoDichCNM = MyBase.Columns("TipoDichCNM")
            Me.dcImpDal = MyBase.Columns("ImpDal")
            Me.dcImpAl = MyBase.Columns("ImpAl")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcPrgTipoDichCNM = MyBase.Columns("PrgTipoDichCNM")
            Me.dcSocFuse = MyBase.Columns("SocFuse")
            Me.dcRettPres = MyBase.Columns("RettPres")
            Me.dcFisDiv = MyBase.Columns("FisDiv")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcArtig = MyBase.Columns("Artig")
            Me.dcAmmStr = MyBase.Columns("AmmStr")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcDesEst = MyBase.Columns("DesEst")
            Me.dcNumIdIva = MyBase.Columns("NumIdIva")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcCodComNas = MyBase.Columns("CodComNas")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcRagSoc = MyBase.Columns("RagSoc")
            Me.dcNatura = MyBase.Columns("Natura")
            Me.dcIndFis = MyBase.Columns("IndFis")
            Me.dcCapFis = MyBase.Columns("CapFis")
            Me.dcCodComFis = MyBase.Columns("CodComFis")
            Me.dcComFis = MyBase.Columns("ComFis")
            Me.dcProFis = MyBase.Columns("ProFis")
            Me.dcCodComFor = MyBase.Columns("CodComFor")
            Me.dcComFor = MyBase.Columns("ComFor")
            Me.dcProFor = MyBase.Columns("ProFor")
            Me.dcIndFor = MyBase.Columns("IndFor")
            Me.dcCapFor = MyBase.Columns("CapFor")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcFax = MyBase.Columns("Fax")
            Me.dcDataCes = MyBase.Columns("DataCes")
            Me.dcCodAnaD = MyBase.Columns("CodAnaD")
            Me.dcDatVarCarD = MyBase.Columns("DatVarCarD")
            Me.dcOraVarCarD = MyBase.Columns("OraVarCarD")
            Me.dcDatVarAnaD = MyBase.Columns("DatVarAnaD")
            Me.dcOraVarAnaD = MyBase.Columns("OraVarAnaD")
            Me.dcCodFisD = MyBase.Columns("CodFisD")
            Me.dcCodFisSoc = MyBase.Columns("CodFisSoc")
            Me.dcCodCar = MyBase.Columns("CodCar")
            Me.dcArt74b = MyBase.Columns("Art74b")
            Me.dcDatIniProc = MyBase.Columns("DatIniProc")
            Me.dcDatFinProc = MyBase.Columns("DatFinProc")
            Me.dcNoTerm = MyBase.Columns("NoTerm")
            Me.dcCognomeD = MyBase.Columns("CognomeD")
            Me.dcNomeD = MyBase.Columns("NomeD")
            Me.dcSessoD = MyBase.Columns("SessoD")
            Me.dcDatNasD = MyBase.Columns("DatNasD")
            Me.dcCodComNasD = MyBase.Columns("CodComNasD")
            Me.dcComNasD = MyBase.Columns("ComNasD")
            Me.dcProNasD = MyBase.Columns("ProNasD")
            Me.dcTelefonoD = MyBase.Columns("TelefonoD")
            Me.dcCodEstD = MyBase.Columns("CodEstD")
            Me.dcDesEstD = MyBase.Columns("DesEstD")
            Me.dcStatoFedD = MyBase.Columns("StatoFedD")
            Me.dcLocResD = MyBase.Columns("LocResD")
            Me.dcIndEstD = MyBase.Columns("IndEstD")
            Me.dcDatNomina = MyBase.Columns("DatNomina")
            Me.dcScaForn = MyBase.Columns("ScaForn")
            Me.dcIndFisF = MyBase.Columns("IndFisF")
            Me.dcCapFisF = MyBase.Columns("CapFisF")
            Me.dcCodComFisF = MyBase.Columns("CodComFisF")
            Me.dcComFisF = MyBase.Columns("ComFisF")
            Me.dcProFisF = MyBase.Columns("ProFisF")
            Me.dcNonInviareMail = MyBase.Columns("NonInviareMail")
            Me.dcMailInviataDich = MyBase.Columns("MailInviataDich")
            Me.dcMailInviata26LP = MyBase.Columns("MailInviata26LP")
            Me.dcMailInviataTrasSog = MyBase.Columns("MailInviataTrasSog")
            Me.dcMailInviataImpTel = MyBase.Columns("MailInviataImpTel")
            Me.dcStampaScar = MyBase.Columns("StampaScar")
            Me.dcCodAnaInc = MyBase.Columns("CodAnaInc")
            Me.dcDatVarCarInc = MyBase.Columns("DatVarCarInc")
            Me.dcOraVarCarInc = MyBase.Columns("OraVarCarInc")
            Me.dcDatVarAnaInc = MyBase.Columns("DatVarAnaInc")
            Me.dcOraVarAnaInc = MyBase.Columns("OraVarAnaInc")
            Me.dcCodFisInc = MyBase.Columns("CodFisInc")
            Me.dcCognomeInc = MyBase.Columns("CognomeInc")
            Me.dcNomeInc = MyBase.Columns("NomeInc")
            Me.dcSessoInc = MyBase.Columns("SessoInc")
            Me.dcDatNasInc = MyBase.Columns("DatNasInc")
            Me.dcCodComNasInc = MyBase.Columns("CodComNasInc")
            Me.dcComNasInc = MyBase.Columns("ComNasInc")
            Me.dcProNasInc = MyBase.Columns("ProNasInc")
            Me.dcTipoSoggInc = MyBase.Columns("TipoSoggInc")
            Me.dcCodComResInc = MyBase.Columns("CodComResInc")
            Me.dcComResInc = MyBase.Columns("ComResInc")
            Me.dcProResInc = MyBase.Columns("ProResInc")
            Me.dcIndResInc = MyBase.Columns("IndResInc")
            Me.dcCapResInc = MyBase.Columns("CapResInc")
            Me.dcTelefonoInc = MyBase.Columns("TelefonoInc")
            Me.dcCodAnaInc2 = MyBase.Columns("CodAnaInc2")
            Me.dcDatVarCarInc2 = MyBase.Columns("DatVarCarInc2")
            Me.dcOraVarCarInc2 = MyBase.Columns("OraVarCarInc2")
            Me.dcDatVarAnaInc2 = MyBase.Columns("DatVarAnaInc2")
            Me.dcOraVarAnaInc2 = MyBase.Columns("OraVarAnaInc2")
            Me.dcCodFisInc2 = MyBase.Columns("CodFisInc2")
            Me.dcCognomeInc2 = MyBase.Columns("CognomeInc2")
            Me.dcNomeInc2 = MyBase.Columns("NomeInc2")
            Me.dcSessoInc2 = MyBase.Columns("SessoInc2")
            Me.dcDatNasInc2 = MyBase.Columns("DatNasInc2")
            Me.dcCodComNasInc2 = MyBase.Columns("CodComNasInc2")
            Me.dcComNasInc2 = MyBase.Columns("ComNasInc2")
            Me.dcProNasInc2 = MyBase.Columns("ProNasInc2")
            Me.dcTipoSoggInc2 = MyBase.Columns("TipoSoggInc2")
            Me.dcCodComResInc2 = MyBase.Columns("CodComResInc2")
            Me.dcComResInc2 = MyBase.Columns("ComResInc2")
            Me.dcProResInc2 = MyBase.Columns("ProResInc2")
            Me.dcIndResInc2 = MyBase.Columns("IndResInc2")
            Me.dcCapResInc2 = MyBase.Columns("CapResInc2")
            Me.dcTelefonoInc2 = MyBase.Columns("TelefonoInc2")
            Me.dcCodAnaInc3 = MyBase.Columns("CodAnaInc3")
            Me.dcDatVarCarInc3 = MyBase.Columns("DatVarCarInc3")
            Me.dcOraVarCarInc3 = MyBase.Columns("OraVarCarInc3")
            Me.dcDatVarAnaInc3 = MyBase.Columns("DatVarAnaInc3")
            Me.dcOraVarAnaInc3 = MyBase.Columns("OraVarAnaInc3")
            Me.dcCodFisInc3 = MyBase.Columns("CodFisInc3")
            Me.dcCognomeInc3 = MyBase.Columns("CognomeInc3")
            Me.dcNomeInc3 = MyBase.Columns("NomeInc3")
            Me.dcSessoInc3 = MyBase.Columns("SessoInc3")
            Me.dcDatNasInc3 = MyBase.Columns("DatNasInc3")
            Me.dcCodComNasInc3 = MyBase.Columns("CodComNasInc3")
            Me.dcComNasInc3 = MyBase.Columns("ComNasInc3")
            Me.dcProNasInc3 = MyBase.Columns("ProNasInc3")
            Me.dcTipoSoggInc3 = MyBase.Columns("TipoSoggInc3")
            Me.dcCodComResInc3 = MyBase.Columns("CodComResInc3")
            Me.dcComResInc3 = MyBase.Columns("ComResInc3")
            Me.dcProResInc3 = MyBase.Columns("ProResInc3")
            Me.dcIndResInc3 = MyBase.Columns("IndResInc3")
            Me.dcCapResInc3 = MyBase.Columns("CapResInc3")
            Me.dcTelefonoInc3 = MyBase.Columns("TelefonoInc3")
            Me.dcCodAnaInc4 = MyBase.Columns("CodAnaInc4")
            Me.dcDatVarCarInc4 = MyBase.Columns("DatVarCarInc4")
            Me.dcOraVarCarInc4 = MyBase.Columns("OraVarCarInc4")
            Me.dcDatVarAnaInc4 = MyBase.Columns("DatVarAnaInc4")
            Me.dcOraVarAnaInc4 = MyBase.Columns("OraVarAnaInc4")
            Me.dcCodFisInc4 = MyBase.Columns("CodFisInc4")
            Me.dcCognomeInc4 = MyBase.Columns("CognomeInc4")
            Me.dcNomeInc4 = MyBase.Columns("NomeInc4")
            Me.dcSessoInc4 = MyBase.Columns("SessoInc4")
            Me.dcDatNasInc4 = MyBase.Columns("DatNasInc4")
            Me.dcCodComNasInc4 = MyBase.Columns("CodComNasInc4")
            Me.dcComNasInc4 = MyBase.Columns("ComNasInc4")
            Me.dcProNasInc4 = MyBase.Columns("ProNasInc4")
            Me.dcTipoSoggInc4 = MyBase.Columns("TipoSoggInc4")
            Me.dcCodComResInc4 = MyBase.Columns("CodComResInc4")
            Me.dcComResInc4 = MyBase.Columns("ComResInc4")
            Me.dcProResInc4 = MyBase.Columns("ProResInc4")
            Me.dcIndResInc4 = MyBase.Columns("IndResInc4")
            Me.dcCapResInc4 = MyBase.Columns("CapResInc4")
            Me.dcTelefonoInc4 = MyBase.Columns("TelefonoInc4")
            Me.dcCodAnaInc5 = MyBase.Columns("CodAnaInc5")
            Me.dcDatVarCarInc5 = MyBase.Columns("DatVarCarInc5")
            Me.dcOraVarCarInc5 = MyBase.Columns("OraVarCarInc5")
            Me.dcDatVarAnaInc5 = MyBase.Columns("DatVarAnaInc5")
            Me.dcOraVarAnaInc5 = MyBase.Columns("OraVarAnaInc5")
            Me.dcCodFisInc5 = MyBase.Columns("CodFisInc5")
            Me.dcCognomeInc5 = MyBase.Columns("CognomeInc5")
            Me.dcNomeInc5 = MyBase.Columns("NomeInc5")
            Me.dcSessoInc5 = MyBase.Columns("SessoInc5")
            Me.dcDatNasInc5 = MyBase.Columns("DatNasInc5")
            Me.dcCodComNasInc5 = MyBase.Columns("CodComNasInc5")
            Me.dcComNasInc5 = MyBase.Columns("ComNasInc5")
            Me.dcProNasInc5 = MyBase.Columns("ProNasInc5")
            Me.dcTipoSoggInc5 = MyBase.Columns("TipoSoggInc5")
            Me.dcCodComResInc5 = MyBase.Columns("CodComResInc5")
            Me.dcComResInc5 = MyBase.Columns("ComResInc5")
            Me.dcProResInc5 = MyBase.Columns("ProResInc5")
            Me.dcIndResInc5 = MyBase.Columns("IndResInc5")
            Me.dcCapResInc5 = MyBase.Columns("CapResInc5")
            Me.dcTelefonoInc5 = MyBase.Columns("TelefonoInc5")
            Me.dcCodAnaSocD = MyBase.Columns("CodAnaSocD")
            Me.dcDenSocDic = MyBase.Columns("DenSocDic")
            Me.dcMailInviataSaldo = MyBase.Columns("MailInviataSaldo")
            Me.dcMailInviataCirc = MyBase.Columns("MailInviataCirc")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcVariazioneCF = MyBase.Columns("VariazioneCF")
            Me.dcStartUp = MyBase.Columns("StartUp")
            Me.dcStatoTelDichIva = MyBase.Columns("StatoTelDichIva")
            Me.dcStatoTelDichIva26 = MyBase.Columns("StatoTelDichIva26")
            Me.dcStatoTelDichIva74 = MyBase.Columns("StatoTelDichIva74")
            Me.dcMailInviataVers = MyBase.Columns("MailInviataVers")
            Me.dcCodCafCassFisc = MyBase.Columns("CodCafCassFisc")
            Me.dcStatoOTPImpTelIva = MyBase.Columns("StatoOTPImpTelIva")
            Me.dcDatIniAtt = MyBase.Columns("DatIniAtt")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub
        
    End Class
    
End Class

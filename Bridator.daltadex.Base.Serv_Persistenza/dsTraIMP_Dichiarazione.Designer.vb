Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New Global.System.Data.DataColumn("KeyDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 6
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New Global.System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New Global.System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcSubIns = New Global.System.Data.DataColumn("SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSubIns.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubIns)
            Me.dcCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodAnag)
            Me.dcTipoDich = New Global.System.Data.DataColumn("TipoDich", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDich.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcPrgTipoDichRed = New Global.System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcReddIrap = New Global.System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcReddIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcReddIrap)
            Me.dcPrgTipoDichIrap = New Global.System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcTipoDichSemp770 = New Global.System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New Global.System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCorrIntParz770)
            Me.dcTipoDichIrap = New Global.System.Data.DataColumn("TipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichIrap)
            Me.dcTipoDichCNM = New Global.System.Data.DataColumn("TipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichCNM)
            Me.dcIniPer = New Global.System.Data.DataColumn("IniPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIniPer.MaxLength = 8
            Me.dcIniPer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcIniPer)
            Me.dcFinPer = New Global.System.Data.DataColumn("FinPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFinPer.MaxLength = 8
            Me.dcFinPer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcFinPer)
            Me.dcSimulazione = New Global.System.Data.DataColumn("Simulazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.dcSimulazione.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSimulazione)
            Me.dcPrgTipoDichCNM = New Global.System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcFisDiv = New Global.System.Data.DataColumn("FisDiv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFisDiv)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcParIva = New Global.System.Data.DataColumn("ParIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcTelefono)
            Me.dcFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFax.MaxLength = 14
            MyBase.Columns.Add(Me.dcFax)
            Me.dcNumRegImp = New Global.System.Data.DataColumn("NumRegImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRegImp.MaxLength = 16
            MyBase.Columns.Add(Me.dcNumRegImp)
            Me.dcAliIres = New Global.System.Data.DataColumn("AliIres", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliIres)
            Me.dcAliIrap = New Global.System.Data.DataColumn("AliIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliIrap)
            Me.dcCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognome)
            Me.dcNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcNome)
            Me.dcCittad = New Global.System.Data.DataColumn("Cittad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCittad.MaxLength = 3
            MyBase.Columns.Add(Me.dcCittad)
            Me.dcDatNas = New Global.System.Data.DataColumn("DatNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNas)
            Me.dcSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcSesso)
            Me.dcCodComNas = New Global.System.Data.DataColumn("CodComNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComNas.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComNas)
            Me.dcComNas = New Global.System.Data.DataColumn("ComNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 28
            MyBase.Columns.Add(Me.dcComNas)
            Me.dcProNas = New Global.System.Data.DataColumn("ProNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcProNas)
            Me.dcSigla = New Global.System.Data.DataColumn("Sigla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSigla.MaxLength = 24
            MyBase.Columns.Add(Me.dcSigla)
            Me.dcStaEst = New Global.System.Data.DataColumn("StaEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStaEst.MaxLength = 25
            MyBase.Columns.Add(Me.dcStaEst)
            Me.dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)
            Me.dcFisEst = New Global.System.Data.DataColumn("FisEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcFisEst)
            Me.dcRagSoc = New Global.System.Data.DataColumn("RagSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRagSoc.MaxLength = 60
            MyBase.Columns.Add(Me.dcRagSoc)
            Me.dcCodComFis = New Global.System.Data.DataColumn("CodComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComFis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComFis)
            Me.dcComFis = New Global.System.Data.DataColumn("ComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComFis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComFis)
            Me.dcProFis = New Global.System.Data.DataColumn("ProFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProFis.MaxLength = 2
            MyBase.Columns.Add(Me.dcProFis)
            Me.dcIndFis = New Global.System.Data.DataColumn("IndFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndFis.MaxLength = 35
            MyBase.Columns.Add(Me.dcIndFis)
            Me.dcCapFis = New Global.System.Data.DataColumn("CapFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapFis.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapFis)
            Me.dcCodComFor = New Global.System.Data.DataColumn("CodComFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComFor.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComFor)
            Me.dcComFor = New Global.System.Data.DataColumn("ComFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComFor.MaxLength = 28
            MyBase.Columns.Add(Me.dcComFor)
            Me.dcProFor = New Global.System.Data.DataColumn("ProFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProFor.MaxLength = 2
            MyBase.Columns.Add(Me.dcProFor)
            Me.dcIndFor = New Global.System.Data.DataColumn("IndFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndFor.MaxLength = 35
            MyBase.Columns.Add(Me.dcIndFor)
            Me.dcCapFor = New Global.System.Data.DataColumn("CapFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapFor.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapFor)
            Me.dcRifConv = New Global.System.Data.DataColumn("RifConv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRifConv)
            Me.dcCalcAliIres = New Global.System.Data.DataColumn("CalcAliIres", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcAliIres)
            Me.dcIRES_2_1 = New Global.System.Data.DataColumn("IRES_2_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_1)
            Me.dcIRES_2_2 = New Global.System.Data.DataColumn("IRES_2_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_2)
            Me.dcIRES_2_3 = New Global.System.Data.DataColumn("IRES_2_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_3)
            Me.dcIRES_2_4 = New Global.System.Data.DataColumn("IRES_2_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_4)
            Me.dcIRES_2_5 = New Global.System.Data.DataColumn("IRES_2_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_5)
            Me.dcIRES_2_6 = New Global.System.Data.DataColumn("IRES_2_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_2_6)
            Me.dcIRES_1_1 = New Global.System.Data.DataColumn("IRES_1_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_1)
            Me.dcIRES_1_2 = New Global.System.Data.DataColumn("IRES_1_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_2)
            Me.dcIRES_1_3 = New Global.System.Data.DataColumn("IRES_1_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_3)
            Me.dcIRES_1_4 = New Global.System.Data.DataColumn("IRES_1_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_4)
            Me.dcIRES_1_5 = New Global.System.Data.DataColumn("IRES_1_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_5)
            Me.dcIRES_1_6 = New Global.System.Data.DataColumn("IRES_1_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRES_1_6)
            Me.dcCalcAliIrap = New Global.System.Data.DataColumn("CalcAliIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcAliIrap)
            Me.dcAli_2_1 = New Global.System.Data.DataColumn("Ali_2_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_1)
            Me.dcAli_2_2 = New Global.System.Data.DataColumn("Ali_2_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_2)
            Me.dcAli_2_3 = New Global.System.Data.DataColumn("Ali_2_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_3)
            Me.dcAli_2_4 = New Global.System.Data.DataColumn("Ali_2_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_4)
            Me.dcAli_2_5 = New Global.System.Data.DataColumn("Ali_2_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_5)
            Me.dcAli_2_6 = New Global.System.Data.DataColumn("Ali_2_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_2_6)
            Me.dcAli_1_1 = New Global.System.Data.DataColumn("Ali_1_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_1)
            Me.dcAli_1_2 = New Global.System.Data.DataColumn("Ali_1_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_2)
            Me.dcAli_1_3 = New Global.System.Data.DataColumn("Ali_1_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_3)
            Me.dcAli_1_4 = New Global.System.Data.DataColumn("Ali_1_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_4)
            Me.dcAli_1_5 = New Global.System.Data.DataColumn("Ali_1_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_5)
            Me.dcAli_1_6 = New Global.System.Data.DataColumn("Ali_1_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli_1_6)
            Me.dcLiqFall = New Global.System.Data.DataColumn("LiqFall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcLiqFall.MaxLength = 1
            MyBase.Columns.Add(Me.dcLiqFall)
            Me.dcCodif = New Global.System.Data.DataColumn("Codif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodif.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodif)
            Me.dcDesAt = New Global.System.Data.DataColumn("DesAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAt.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesAt)
            Me.dcTassazione = New Global.System.Data.DataColumn("Tassazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTassazione)
            Me.dcTrasparenza = New Global.System.Data.DataColumn("Trasparenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasparenza.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrasparenza)
            Me.dcGeneraScCont = New Global.System.Data.DataColumn("GeneraScCont", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcGeneraScCont)
            Me.dcTassCons = New Global.System.Data.DataColumn("TassCons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTassCons.MaxLength = 1
            MyBase.Columns.Add(Me.dcTassCons)
            Me.dcTrust = New Global.System.Data.DataColumn("Trust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrust.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrust)
            Me.dcRegimeSIIQ = New Global.System.Data.DataColumn("RegimeSIIQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRegimeSIIQ.MaxLength = 1
            MyBase.Columns.Add(Me.dcRegimeSIIQ)
            Me.dcFlagIAnnoFisc = New Global.System.Data.DataColumn("FlagIAnnoFisc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagIAnnoFisc)
            Me.dcFlagIAnnoDed = New Global.System.Data.DataColumn("FlagIAnnoDed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagIAnnoDed)
            Me.dcRicStorico = New Global.System.Data.DataColumn("RicStorico", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicStorico)
            Me.dcCalcIres = New Global.System.Data.DataColumn("CalcIres", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcIres)
            Me.dcCalcIrap = New Global.System.Data.DataColumn("CalcIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcIrap)
            Me.dcEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMail)
            Me.dcNonInviareMail = New Global.System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNonInviareMail.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonInviareMail)
            Me.dcFiller01 = New Global.System.Data.DataColumn("Filler01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcAttCess = New Global.System.Data.DataColumn("AttCess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAttCess.MaxLength = 1
            MyBase.Columns.Add(Me.dcAttCess)
            Me.dcCodReg = New Global.System.Data.DataColumn("CodReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodReg)
            Me.dcCodAtt = New Global.System.Data.DataColumn("CodAtt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 5
            MyBase.Columns.Add(Me.dcCodAtt)
            Me.dcDesAtt = New Global.System.Data.DataColumn("DesAtt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAtt.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesAtt)
            Me.dcTipoCont = New Global.System.Data.DataColumn("TipoCont", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoCont)
            Me.dcImpCon = New Global.System.Data.DataColumn("ImpCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpCon.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpCon)
            Me.dcStatoDiv = New Global.System.Data.DataColumn("StatoDiv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStatoDiv.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcStatoDiv)
            Me.dcStatoPF = New Global.System.Data.DataColumn("StatoPF", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoPF)
            Me.dcRegione = New Global.System.Data.DataColumn("Regione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRegione.MaxLength = 40
            MyBase.Columns.Add(Me.dcRegione)
            Me.dcCalcDispIrap = New Global.System.Data.DataColumn("CalcDispIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcDispIrap)
            Me.dcCodSog = New Global.System.Data.DataColumn("CodSog", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCodSog)
            Me.dcDispIrap = New Global.System.Data.DataColumn("DispIrap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDispIrap.MaxLength = 6
            MyBase.Columns.Add(Me.dcDispIrap)
            Me.dcSituaz = New Global.System.Data.DataColumn("Situaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSituaz.MaxLength = 1
            MyBase.Columns.Add(Me.dcSituaz)
            Me.dcNatura = New Global.System.Data.DataColumn("Natura", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNatura)
            Me.dcCodRegOld = New Global.System.Data.DataColumn("CodRegOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodRegOld.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodRegOld)
            Me.dcRegioneOld = New Global.System.Data.DataColumn("RegioneOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRegioneOld.MaxLength = 40
            MyBase.Columns.Add(Me.dcRegioneOld)
            Me.dcImpConOld = New Global.System.Data.DataColumn("ImpConOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpConOld.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpConOld)
            Me.dcCodAttOld = New Global.System.Data.DataColumn("CodAttOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAttOld.MaxLength = 5
            MyBase.Columns.Add(Me.dcCodAttOld)
            Me.dcDesAttOld = New Global.System.Data.DataColumn("DesAttOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAttOld.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesAttOld)
            Me.dcCalcDispIrapOld = New Global.System.Data.DataColumn("CalcDispIrapOld", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcDispIrapOld)
            Me.dcCodSogOld = New Global.System.Data.DataColumn("CodSogOld", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCodSogOld)
            Me.dcDispIrapOld = New Global.System.Data.DataColumn("DispIrapOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDispIrapOld.MaxLength = 6
            MyBase.Columns.Add(Me.dcDispIrapOld)
            Me.dcEditCampiCol = New Global.System.Data.DataColumn("EditCampiCol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEditCampiCol.MaxLength = 1
            MyBase.Columns.Add(Me.dcEditCampiCol)
            Me.dcVariazioneCodFis = New Global.System.Data.DataColumn("VariazioneCodFis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcVariazioneCodFis)
            Me.dcStatoDivPost = New Global.System.Data.DataColumn("StatoDivPost", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoDivPost)
            Me.dcSocInCorso = New Global.System.Data.DataColumn("SocInCorso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSocInCorso.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocInCorso)
            Me.dcMaggiorazioneIres = New Global.System.Data.DataColumn("MaggiorazioneIres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMaggiorazioneIres.MaxLength = 1
            MyBase.Columns.Add(Me.dcMaggiorazioneIres)
            Me.dcMaggiIresAnnoPrec = New Global.System.Data.DataColumn("MaggiIresAnnoPrec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMaggiIresAnnoPrec.MaxLength = 1
            MyBase.Columns.Add(Me.dcMaggiIresAnnoPrec)
            Me.dcCollImmobiliDis = New Global.System.Data.DataColumn("CollImmobiliDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCollImmobiliDis.MaxLength = 1
            MyBase.Columns.Add(Me.dcCollImmobiliDis)
            Me.dcMailInviataRiep = New Global.System.Data.DataColumn("MailInviataRiep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMailInviataRiep.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataRiep)
            Me.dcNonResidente = New Global.System.Data.DataColumn("NonResidente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNonResidente.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonResidente)
            Me.dcStabOrg = New Global.System.Data.DataColumn("StabOrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStabOrg.MaxLength = 1
            MyBase.Columns.Add(Me.dcStabOrg)
            Me.dcImpresaSociale = New Global.System.Data.DataColumn("ImpresaSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpresaSociale.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpresaSociale)
            Me.dcCodCafCassFisc = New Global.System.Data.DataColumn("CodCafCassFisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodCafCassFisc.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodCafCassFisc)
            Me.dcAddIRES = New Global.System.Data.DataColumn("AddIRES", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAddIRES)
            Me.dcContMagg = New Global.System.Data.DataColumn("ContMagg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcContMagg)
            Me.dcAddIRESNew = New Global.System.Data.DataColumn("AddIRESNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAddIRESNew.MaxLength = 1
            MyBase.Columns.Add(Me.dcAddIRESNew)
            Me.dcNoContPrimaNota = New Global.System.Data.DataColumn("NoContPrimaNota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNoContPrimaNota.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoContPrimaNota)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 5
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcCodifOld = New Global.System.Data.DataColumn("CodifOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodifOld.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodifOld)
            Me.dcDesAtOld = New Global.System.Data.DataColumn("DesAtOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAtOld.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesAtOld)
            MyBase.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcIMP_001", New Global.System.Data.DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property KeyDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSubIns
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property

        Public ReadOnly Property ReddIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property

    End Class

End Class

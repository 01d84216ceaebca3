Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOldOraVar = New Global.System.Data.DataColumn("OldOraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOldOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOldOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New Global.System.Data.DataColumn("KeyDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            Me.dcKeyDic.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New Global.System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New Global.System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcSubIns = New Global.System.Data.DataColumn("SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSubIns.MaxLength = 1
            Me.Columns.Add(Me.dcSubIns)
            Me.dcModello = New Global.System.Data.DataColumn("Modello", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModello)
            Me.dcTipo = New Global.System.Data.DataColumn("Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipo)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Me.Columns.Add(Me.dcCodFis)
            Me.dcParIva = New Global.System.Data.DataColumn("ParIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            Me.Columns.Add(Me.dcParIva)
            Me.dcCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCodAnag)
            Me.dcCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 20
            Me.Columns.Add(Me.dcCognome)
            Me.dcNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            Me.Columns.Add(Me.dcNome)
            Me.dcDatNas = New Global.System.Data.DataColumn("DatNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            Me.Columns.Add(Me.dcDatNas)
            Me.dcSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSesso.MaxLength = 1
            Me.Columns.Add(Me.dcSesso)
            Me.dcCodComNas = New Global.System.Data.DataColumn("CodComNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComNas.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNas)
            Me.dcComNas = New Global.System.Data.DataColumn("ComNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 28
            Me.Columns.Add(Me.dcComNas)
            Me.dcProNas = New Global.System.Data.DataColumn("ProNas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            Me.Columns.Add(Me.dcProNas)
            Me.dcRagSoc = New Global.System.Data.DataColumn("RagSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRagSoc.MaxLength = 60
            Me.Columns.Add(Me.dcRagSoc)
            Me.dcNatura = New Global.System.Data.DataColumn("Natura", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNatura)
            Me.dcIndFis = New Global.System.Data.DataColumn("IndFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndFis.MaxLength = 30
            Me.Columns.Add(Me.dcIndFis)
            Me.dcCapFis = New Global.System.Data.DataColumn("CapFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapFis.MaxLength = 5
            Me.Columns.Add(Me.dcCapFis)
            Me.dcCodComFis = New Global.System.Data.DataColumn("CodComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComFis.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFis)
            Me.dcComFis = New Global.System.Data.DataColumn("ComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComFis.MaxLength = 28
            Me.Columns.Add(Me.dcComFis)
            Me.dcProFis = New Global.System.Data.DataColumn("ProFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProFis.MaxLength = 2
            Me.Columns.Add(Me.dcProFis)
            Me.dcIndLeg = New Global.System.Data.DataColumn("IndLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndLeg.MaxLength = 30
            Me.Columns.Add(Me.dcIndLeg)
            Me.dcCapLeg = New Global.System.Data.DataColumn("CapLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapLeg.MaxLength = 5
            Me.Columns.Add(Me.dcCapLeg)
            Me.dcCodComLeg = New Global.System.Data.DataColumn("CodComLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComLeg.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLeg)
            Me.dcComLeg = New Global.System.Data.DataColumn("ComLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComLeg.MaxLength = 28
            Me.Columns.Add(Me.dcComLeg)
            Me.dcProLeg = New Global.System.Data.DataColumn("ProLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProLeg.MaxLength = 2
            Me.Columns.Add(Me.dcProLeg)
            Me.dcPreTel = New Global.System.Data.DataColumn("PreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPreTel.MaxLength = 4
            Me.Columns.Add(Me.dcPreTel)
            Me.dcNumTel = New Global.System.Data.DataColumn("NumTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumTel.MaxLength = 10
            Me.Columns.Add(Me.dcNumTel)
            Me.dcFiller02 = New Global.System.Data.DataColumn("Filler02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller02.MaxLength = 1
            Me.Columns.Add(Me.dcFiller02)
            Me.dcAnnImpNoSol = New Global.System.Data.DataColumn("AnnImpNoSol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnImpNoSol.MaxLength = 1
            Me.Columns.Add(Me.dcAnnImpNoSol)
            Me.dcEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMail.MaxLength = 60
            Me.Columns.Add(Me.dcEMail)
            Me.dcFILLER00 = New Global.System.Data.DataColumn("FILLER00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFILLER00.MaxLength = 1
            Me.Columns.Add(Me.dcFILLER00)
            Me.dcCodFisDic = New Global.System.Data.DataColumn("CodFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisDic.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisDic)
            Me.dcCaricaDic = New Global.System.Data.DataColumn("CaricaDic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCaricaDic)
            Me.dcCognomeDic = New Global.System.Data.DataColumn("CognomeDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognomeDic.MaxLength = 24
            Me.Columns.Add(Me.dcCognomeDic)
            Me.dcNomeDic = New Global.System.Data.DataColumn("NomeDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeDic.MaxLength = 20
            Me.Columns.Add(Me.dcNomeDic)
            Me.dcDatNasDic = New Global.System.Data.DataColumn("DatNasDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasDic.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasDic)
            Me.dcSessoDic = New Global.System.Data.DataColumn("SessoDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSessoDic.MaxLength = 1
            Me.Columns.Add(Me.dcSessoDic)
            Me.dcCodComNasDic = New Global.System.Data.DataColumn("CodComNasDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComNasDic.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasDic)
            Me.dcComNasDic = New Global.System.Data.DataColumn("ComNasDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComNasDic.MaxLength = 40
            Me.Columns.Add(Me.dcComNasDic)
            Me.dcProNasDic = New Global.System.Data.DataColumn("ProNasDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProNasDic.MaxLength = 2
            Me.Columns.Add(Me.dcProNasDic)
            Me.dcIndResDic = New Global.System.Data.DataColumn("IndResDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResDic.MaxLength = 35
            Me.Columns.Add(Me.dcIndResDic)
            Me.dcCapResDic = New Global.System.Data.DataColumn("CapResDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResDic.MaxLength = 5
            Me.Columns.Add(Me.dcCapResDic)
            Me.dcCodComResDic = New Global.System.Data.DataColumn("CodComResDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResDic.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResDic)
            Me.dcComResDic = New Global.System.Data.DataColumn("ComResDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResDic.MaxLength = 40
            Me.Columns.Add(Me.dcComResDic)
            Me.dcProResDic = New Global.System.Data.DataColumn("ProResDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProResDic.MaxLength = 2
            Me.Columns.Add(Me.dcProResDic)
            Me.dcPresenta = New Global.System.Data.DataColumn("Presenta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPresenta)
            Me.dcCodCAF = New Global.System.Data.DataColumn("CodCAF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodCAF.MaxLength = 3
            Me.Columns.Add(Me.dcCodCAF)
            Me.dcRifConv = New Global.System.Data.DataColumn("RifConv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRifConv)
            Me.dcCodFisSocDic = New Global.System.Data.DataColumn("CodFisSocDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisSocDic.MaxLength = 11
            Me.Columns.Add(Me.dcCodFisSocDic)
            Me.dcNonInviareMail = New Global.System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(Me.dcNonInviareMail)
            Me.dcMailInviataTelem = New Global.System.Data.DataColumn("MailInviataTelem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMailInviataTelem.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataTelem)
            Me.dcMailInviataAnnIva = New Global.System.Data.DataColumn("MailInviataAnnIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMailInviataAnnIva.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataAnnIva)
            Me.dcFiller04 = New Global.System.Data.DataColumn("Filler04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller04.MaxLength = 5
            Me.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New Global.System.Data.DataColumn("Filler05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller05.MaxLength = 46
            Me.Columns.Add(Me.dcFiller05)
            Me.dcFILLER01 = New Global.System.Data.DataColumn("FILLER01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFILLER01.MaxLength = 1
            Me.Columns.Add(Me.dcFILLER01)
            Me.dcPreTelCom = New Global.System.Data.DataColumn("PreTelCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPreTelCom.MaxLength = 4
            Me.Columns.Add(Me.dcPreTelCom)
            Me.dcNumTelCom = New Global.System.Data.DataColumn("NumTelCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumTelCom.MaxLength = 10
            Me.Columns.Add(Me.dcNumTelCom)
            Me.dcPreFaxCom = New Global.System.Data.DataColumn("PreFaxCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPreFaxCom.MaxLength = 4
            Me.Columns.Add(Me.dcPreFaxCom)
            Me.dcNumFaxCom = New Global.System.Data.DataColumn("NumFaxCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumFaxCom.MaxLength = 10
            Me.Columns.Add(Me.dcNumFaxCom)
            Me.dcPreTelComIva = New Global.System.Data.DataColumn("PreTelComIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPreTelComIva.MaxLength = 4
            Me.Columns.Add(Me.dcPreTelComIva)
            Me.dcNumTelComIva = New Global.System.Data.DataColumn("NumTelComIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumTelComIva.MaxLength = 10
            Me.Columns.Add(Me.dcNumTelComIva)
            Me.dcNatGiu = New Global.System.Data.DataColumn("NatGiu", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNatGiu)
            Me.dcCodAnaDic = New Global.System.Data.DataColumn("CodAnaDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaDic.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaDic)
            Me.dcDatVarCarDic = New Global.System.Data.DataColumn("DatVarCarDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarCarDic.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarDic)
            Me.dcDatVarAnaDic = New Global.System.Data.DataColumn("DatVarAnaDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarAnaDic.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaDic)
            Me.dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            Me.Columns.Add(Me.dcCodEst)
            Me.dcDesEst = New Global.System.Data.DataColumn("DesEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesEst.MaxLength = 24
            Me.Columns.Add(Me.dcDesEst)
            Me.dcNumIdIva = New Global.System.Data.DataColumn("NumIdIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumIdIva.MaxLength = 20
            Me.Columns.Add(Me.dcNumIdIva)
            Me.dcFiller06 = New Global.System.Data.DataColumn("Filler06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller06.MaxLength = 1
            Me.Columns.Add(Me.dcFiller06)
            Me.dcOraVarCarDic = New Global.System.Data.DataColumn("OraVarCarDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarCarDic.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarDic)
            Me.dcOraVarAnaDic = New Global.System.Data.DataColumn("OraVarAnaDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarAnaDic.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaDic)
            Me.dcFiller07 = New Global.System.Data.DataColumn("Filler07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller07.MaxLength = 11
            Me.Columns.Add(Me.dcFiller07)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 6
            Me.Columns.Add(Me.dcOraVar)
            Me.dcCodif = New Global.System.Data.DataColumn("Codif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodif.MaxLength = 6
            Me.Columns.Add(Me.dcCodif)
            Me.dcDesAt = New Global.System.Data.DataColumn("DesAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAt.MaxLength = 60
            Me.Columns.Add(Me.dcDesAt)
            Me.dcFiller03 = New Global.System.Data.DataColumn("Filler03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller03.MaxLength = 1
            Me.Columns.Add(Me.dcFiller03)
            Me.dcTraErrorDCam = New Global.System.Data.DataColumn("TraErrorDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTraErrorDCam.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorDCam)
            Me.dcDataRifDCam = New Global.System.Data.DataColumn("DataRifDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifDCam.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifDCam)
            Me.dcNumVerDCam = New Global.System.Data.DataColumn("NumVerDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerDCam.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerDCam)
            Me.dcMaggDCam = New Global.System.Data.DataColumn("MaggDCam", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggDCam)
            Me.dcDataRifDCamN = New Global.System.Data.DataColumn("DataRifDCamN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifDCamN.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifDCamN)
            Me.dcNumVerDCamN = New Global.System.Data.DataColumn("NumVerDCamN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerDCamN.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerDCamN)
            Me.dcMaggDCamN = New Global.System.Data.DataColumn("MaggDCamN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggDCamN)
            Me.dcVarDCam = New Global.System.Data.DataColumn("VarDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVarDCam.MaxLength = 1
            Me.Columns.Add(Me.dcVarDCam)
            Me.dcTraErrorIVS1 = New Global.System.Data.DataColumn("TraErrorIVS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTraErrorIVS1.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS1)
            Me.dcDataRifIVS1 = New Global.System.Data.DataColumn("DataRifIVS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS1.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS1)
            Me.dcNumVerIVS1 = New Global.System.Data.DataColumn("NumVerIVS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS1.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS1)
            Me.dcDataRifIVS1N = New Global.System.Data.DataColumn("DataRifIVS1N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS1N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS1N)
            Me.dcNumVerIVS1N = New Global.System.Data.DataColumn("NumVerIVS1N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS1N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS1N)
            Me.dcVarIVS1 = New Global.System.Data.DataColumn("VarIVS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVarIVS1.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS1)
            Me.dcTraErrorIVS2 = New Global.System.Data.DataColumn("TraErrorIVS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTraErrorIVS2.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS2)
            Me.dcDataRifIVS2 = New Global.System.Data.DataColumn("DataRifIVS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS2.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS2)
            Me.dcNumVerIVS2 = New Global.System.Data.DataColumn("NumVerIVS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS2.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS2)
            Me.dcDataRifIVS2N = New Global.System.Data.DataColumn("DataRifIVS2N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS2N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS2N)
            Me.dcNumVerIVS2N = New Global.System.Data.DataColumn("NumVerIVS2N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS2N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS2N)
            Me.dcVarIVS2 = New Global.System.Data.DataColumn("VarIVS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVarIVS2.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS2)
            Me.dcTraErrorIVS3 = New Global.System.Data.DataColumn("TraErrorIVS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTraErrorIVS3.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS3)
            Me.dcDataRifIVS3 = New Global.System.Data.DataColumn("DataRifIVS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS3.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS3)
            Me.dcNumVerIVS3 = New Global.System.Data.DataColumn("NumVerIVS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS3.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS3)
            Me.dcDataRifIVS3N = New Global.System.Data.DataColumn("DataRifIVS3N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS3N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS3N)
            Me.dcNumVerIVS3N = New Global.System.Data.DataColumn("NumVerIVS3N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS3N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS3N)
            Me.dcVarIVS3 = New Global.System.Data.DataColumn("VarIVS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVarIVS3.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS3)
            Me.dcTraErrorIVS4 = New Global.System.Data.DataColumn("TraErrorIVS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTraErrorIVS4.MaxLength = 1
            Me.Columns.Add(Me.dcTraErrorIVS4)
            Me.dcDataRifIVS4 = New Global.System.Data.DataColumn("DataRifIVS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS4.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS4)
            Me.dcNumVerIVS4 = New Global.System.Data.DataColumn("NumVerIVS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS4.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS4)
            Me.dcDataRifIVS4N = New Global.System.Data.DataColumn("DataRifIVS4N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRifIVS4N.MaxLength = 6
            Me.Columns.Add(Me.dcDataRifIVS4N)
            Me.dcNumVerIVS4N = New Global.System.Data.DataColumn("NumVerIVS4N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerIVS4N.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerIVS4N)
            Me.dcVarIVS4 = New Global.System.Data.DataColumn("VarIVS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVarIVS4.MaxLength = 1
            Me.Columns.Add(Me.dcVarIVS4)
            Me.dcDatVarAccIci9 = New Global.System.Data.DataColumn("DatVarAccIci9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarAccIci9.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAccIci9)
            Me.dcOraVarAccIci9 = New Global.System.Data.DataColumn("OraVarAccIci9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarAccIci9.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarAccIci9)
            Me.dcDatVarSalIci9 = New Global.System.Data.DataColumn("DatVarSalIci9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarSalIci9.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarSalIci9)
            Me.dcOraVarSalIci9 = New Global.System.Data.DataColumn("OraVarSalIci9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarSalIci9.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarSalIci9)
            Me.dcDatVarIrap1 = New Global.System.Data.DataColumn("DatVarIrap1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarIrap1.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIrap1)
            Me.dcOraVarIrap1 = New Global.System.Data.DataColumn("OraVarIrap1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarIrap1.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarIrap1)
            Me.dcDatVarIrap2 = New Global.System.Data.DataColumn("DatVarIrap2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarIrap2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIrap2)
            Me.dcOraVarIrap2 = New Global.System.Data.DataColumn("OraVarIrap2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarIrap2.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarIrap2)
            Me.dcDatVarDCam = New Global.System.Data.DataColumn("DatVarDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarDCam.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarDCam)
            Me.dcOraVarDCam = New Global.System.Data.DataColumn("OraVarDCam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarDCam.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarDCam)
            Me.dcDatVarIvaPar = New Global.System.Data.DataColumn("DatVarIvaPar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarIvaPar.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIvaPar)
            Me.dcOraVarIvaPar = New Global.System.Data.DataColumn("OraVarIvaPar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarIvaPar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarIvaPar)
            Me.dcDatVarIVS = New Global.System.Data.DataColumn("DatVarIVS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarIVS.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarIVS)
            Me.dcOraVarIVS = New Global.System.Data.DataColumn("OraVarIVS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarIVS.MaxLength = 4
            Me.Columns.Add(Me.dcOraVarIVS)
            Me.dcPeriodoOld = New Global.System.Data.DataColumn("PeriodoOld", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPeriodoOld)
            Me.dcDatRif1 = New Global.System.Data.DataColumn("DatRif1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatRif1.MaxLength = 6
            Me.Columns.Add(Me.dcDatRif1)
            Me.dcNumRif1 = New Global.System.Data.DataColumn("NumRif1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRif1.MaxLength = 2
            Me.Columns.Add(Me.dcNumRif1)
            Me.dcDatRif2 = New Global.System.Data.DataColumn("DatRif2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatRif2.MaxLength = 6
            Me.Columns.Add(Me.dcDatRif2)
            Me.dcNumRif2 = New Global.System.Data.DataColumn("NumRif2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRif2.MaxLength = 2
            Me.Columns.Add(Me.dcNumRif2)
            Me.dcDatRif3 = New Global.System.Data.DataColumn("DatRif3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatRif3.MaxLength = 6
            Me.Columns.Add(Me.dcDatRif3)
            Me.dcNumRif3 = New Global.System.Data.DataColumn("NumRif3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRif3.MaxLength = 2
            Me.Columns.Add(Me.dcNumRif3)
            Me.dcDatRif4 = New Global.System.Data.DataColumn("DatRif4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatRif4.MaxLength = 6
            Me.Columns.Add(Me.dcDatRif4)
            Me.dcNumRif4 = New Global.System.Data.DataColumn("NumRif4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRif4.MaxLength = 2
            Me.Columns.Add(Me.dcNumRif4)
            Me.dcCodFisCoob = New Global.System.Data.DataColumn("CodFisCoob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisCoob.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisCoob)
            Me.dcCodIdCood = New Global.System.Data.DataColumn("CodIdCood", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCodIdCood)
            Me.dcTipoDich = New Global.System.Data.DataColumn("TipoDich", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDich.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcPrgTipoDichRed = New Global.System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcReddIrap = New Global.System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcReddIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcReddIrap)
            Me.dcPrgTipoDichIrap = New Global.System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcTipoDichSemp770 = New Global.System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New Global.System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcCorrIntParz770)
            Me.dcTipoDichIrap = New Global.System.Data.DataColumn("TipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichIrap)
            Me.dcTipoDichCNM = New Global.System.Data.DataColumn("TipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcTipoDichCNM)
            Me.dcImpDal = New Global.System.Data.DataColumn("ImpDal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpDal.MaxLength = 8
            Me.dcImpDal.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcImpDal)
            Me.dcImpAl = New Global.System.Data.DataColumn("ImpAl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpAl.MaxLength = 8
            Me.dcImpAl.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcImpAl)
            Me.dcSimulazione = New Global.System.Data.DataColumn("Simulazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.dcSimulazione.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcPrgTipoDichCNM = New Global.System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcCodAnaSocDic = New Global.System.Data.DataColumn("CodAnaSocDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaSocDic.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaSocDic)
            Me.dcDenSocDic = New Global.System.Data.DataColumn("DenSocDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDenSocDic.MaxLength = 60
            Me.Columns.Add(Me.dcDenSocDic)
            Me.dcIndFisDic = New Global.System.Data.DataColumn("IndFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndFisDic.MaxLength = 30
            Me.Columns.Add(Me.dcIndFisDic)
            Me.dcCapFisDic = New Global.System.Data.DataColumn("CapFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapFisDic.MaxLength = 5
            Me.Columns.Add(Me.dcCapFisDic)
            Me.dcCodComFisDic = New Global.System.Data.DataColumn("CodComFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComFisDic.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFisDic)
            Me.dcComFisDic = New Global.System.Data.DataColumn("ComFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComFisDic.MaxLength = 28
            Me.Columns.Add(Me.dcComFisDic)
            Me.dcProFisDic = New Global.System.Data.DataColumn("ProFisDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProFisDic.MaxLength = 2
            Me.Columns.Add(Me.dcProFisDic)
            Me.dcIndLegDic = New Global.System.Data.DataColumn("IndLegDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndLegDic.MaxLength = 30
            Me.Columns.Add(Me.dcIndLegDic)
            Me.dcCapLegDic = New Global.System.Data.DataColumn("CapLegDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapLegDic.MaxLength = 5
            Me.Columns.Add(Me.dcCapLegDic)
            Me.dcCodComLegDic = New Global.System.Data.DataColumn("CodComLegDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComLegDic.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLegDic)
            Me.dcComLegDic = New Global.System.Data.DataColumn("ComLegDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComLegDic.MaxLength = 28
            Me.Columns.Add(Me.dcComLegDic)
            Me.dcProLegDic = New Global.System.Data.DataColumn("ProLegDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProLegDic.MaxLength = 2
            Me.Columns.Add(Me.dcProLegDic)
            Me.dcCapSociale = New Global.System.Data.DataColumn("CapSociale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCapSociale)
            Me.dcVariazioneCodFis = New Global.System.Data.DataColumn("VariazioneCodFis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVariazioneCodFis)
            Me.dcPeriodo = New Global.System.Data.DataColumn("Periodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPeriodo.MaxLength = 4
            Me.Columns.Add(Me.dcPeriodo)
            Me.dcBolliPeriodo = New Global.System.Data.DataColumn("BolliPeriodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcBolliPeriodo.MaxLength = 6
            Me.Columns.Add(Me.dcBolliPeriodo)
            Me.dcFiller08 = New Global.System.Data.DataColumn("Filler08", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New Global.System.Data.DataColumn("Filler09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller09)
            Me.dcStatoOTPF24IncPag = New Global.System.Data.DataColumn("StatoOTPF24IncPag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPF24IncPag)
            Me.dcStatoOTPF24RevInc = New Global.System.Data.DataColumn("StatoOTPF24RevInc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPF24RevInc)
            Me.dcStatoOTPF24SommeIscr = New Global.System.Data.DataColumn("StatoOTPF24SommeIscr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPF24SommeIscr)
            Me.dcStatoOTPF24ElideInPa = New Global.System.Data.DataColumn("StatoOTPF24ElideInPa", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPF24ElideInPa)
            Me.dcStatoOTPF24ElideReIn = New Global.System.Data.DataColumn("StatoOTPF24ElideReIn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPF24ElideReIn)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Storico = New Global.System.Data.DataColumn("Sys_Storico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Storico.MaxLength = 1
            Me.dcSys_Storico.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcSys_Storico)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefono.MaxLength = 14
            Me.Columns.Add(Me.dcTelefono)
            Me.dcTelefonoComIva = New Global.System.Data.DataColumn("TelefonoComIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoComIva.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoComIva)
            Me.dcTelefonoCom = New Global.System.Data.DataColumn("TelefonoCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoCom.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoCom)
            Me.dcFaxCom = New Global.System.Data.DataColumn("FaxCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFaxCom.MaxLength = 14
            Me.Columns.Add(Me.dcFaxCom)
            Me.dcNumIns_PF = New Global.System.Data.DataColumn("NumIns_PF", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumIns_PF)
            Me.dcStatoLav = New Global.System.Data.DataColumn("StatoLav", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoLav)
            Me.dcPaceFiscale = New Global.System.Data.DataColumn("PaceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPaceFiscale.MaxLength = 1
            Me.dcPaceFiscale.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcPaceFiscale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcF24_001", New Global.System.Data.DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc, Me.dcSys_Storico}, true))
        End Sub
        
    End Class
    
End Class

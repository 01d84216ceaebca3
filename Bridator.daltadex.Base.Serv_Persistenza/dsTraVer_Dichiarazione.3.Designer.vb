Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _F24_003DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOldOraVar = New Global.System.Data.DataColumn("OldOraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOldOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOldOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcKeyAuto = New Global.System.Data.DataColumn("KeyAuto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyAuto.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyAuto)
            Me.dcDataRif = New Global.System.Data.DataColumn("DataRif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataRif.MaxLength = 6
            Me.dcDataRif.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDataRif)
            Me.dcNumVer = New Global.System.Data.DataColumn("NumVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVer.MaxLength = 2
            Me.dcNumVer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcNumVer)
            Me.dcCodTrib = New Global.System.Data.DataColumn("CodTrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            Me.dcCodTrib.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodTrib)
            Me.dcNumOrdine = New Global.System.Data.DataColumn("NumOrdine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumOrdine.MaxLength = 2
            Me.dcNumOrdine.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcNumOrdine)
            Me.dcCodReg = New Global.System.Data.DataColumn("CodReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            Me.dcCodReg.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodReg)
            Me.dcCodInps = New Global.System.Data.DataColumn("CodInps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodInps.MaxLength = 17
            Me.dcCodInps.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodInps)
            Me.dcCodSede = New Global.System.Data.DataColumn("CodSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodSede.MaxLength = 4
            Me.dcCodSede.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodSede)
            Me.dcCreCompUti = New Global.System.Data.DataColumn("CreCompUti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCreCompUti.MaxLength = 1
            Me.dcCreCompUti.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCreCompUti)
            Me.dcCodPrg = New Global.System.Data.DataColumn("CodPrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodPrg.MaxLength = 3
            Me.dcCodPrg.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodPrg)
            Me.dcPerIns = New Global.System.Data.DataColumn("PerIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPerIns.MaxLength = 4
            Me.dcPerIns.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPerIns)
            Me.dcPerSca = New Global.System.Data.DataColumn("PerSca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPerSca.MaxLength = 6
            Me.dcPerSca.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPerSca)
            Me.dcIniPer = New Global.System.Data.DataColumn("IniPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIniPer.MaxLength = 7
            Me.dcIniPer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcIniPer)
            Me.dcFinPer = New Global.System.Data.DataColumn("FinPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFinPer.MaxLength = 7
            Me.dcFinPer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcFinPer)
            Me.dcFiller001 = New Global.System.Data.DataColumn("Filler001", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller001)
            Me.dcFiller002 = New Global.System.Data.DataColumn("Filler002", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller002)
            Me.dcFiller003 = New Global.System.Data.DataColumn("Filler003", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller003)
            Me.dcFiller004 = New Global.System.Data.DataColumn("Filler004", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller004)
            Me.dcFiller005 = New Global.System.Data.DataColumn("Filler005", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller005)
            Me.dcAnnota = New Global.System.Data.DataColumn("Annota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnota.MaxLength = 70
            MyBase.Columns.Add(Me.dcAnnota)
            Me.dcTipoTrib = New Global.System.Data.DataColumn("TipoTrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoTrib.MaxLength = 2
            MyBase.Columns.Add(Me.dcTipoTrib)
            Me.dcFiller006 = New Global.System.Data.DataColumn("Filler006", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller006)
            Me.dcFiller1 = New Global.System.Data.DataColumn("Filler1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller1.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcFiller1)
            Me.dcCodEnte = New Global.System.Data.DataColumn("CodEnte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodEnte.MaxLength = 2
            Me.dcCodEnte.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodEnte)
            Me.dcSedeIna = New Global.System.Data.DataColumn("SedeIna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSedeIna.MaxLength = 5
            Me.dcSedeIna.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSedeIna)
            Me.dcPos1Ina = New Global.System.Data.DataColumn("Pos1Ina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPos1Ina.MaxLength = 8
            Me.dcPos1Ina.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPos1Ina)
            Me.dcPos2Ina = New Global.System.Data.DataColumn("Pos2Ina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPos2Ina.MaxLength = 2
            Me.dcPos2Ina.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPos2Ina)
            Me.dcNumIna = New Global.System.Data.DataColumn("NumIna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumIna.MaxLength = 6
            Me.dcNumIna.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcNumIna)
            Me.dcCodEnp = New Global.System.Data.DataColumn("CodEnp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodEnp.MaxLength = 4
            Me.dcCodEnp.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodEnp)
            Me.dcSedeEnp = New Global.System.Data.DataColumn("SedeEnp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSedeEnp.MaxLength = 2
            Me.dcSedeEnp.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSedeEnp)
            Me.dcCodPosEnp = New Global.System.Data.DataColumn("CodPosEnp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodPosEnp.MaxLength = 9
            Me.dcCodPosEnp.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodPosEnp)
            Me.dcE_CreTot = New Global.System.Data.DataColumn("E_CreTot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreTot)
            Me.dcE_CrePreUti = New Global.System.Data.DataColumn("E_CrePreUti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CrePreUti)
            Me.dcE_CreUti = New Global.System.Data.DataColumn("E_CreUti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUti)
            Me.dcE_Rimborso = New Global.System.Data.DataColumn("E_Rimborso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_Rimborso)
            Me.dcE_CreDisp = New Global.System.Data.DataColumn("E_CreDisp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreDisp)
            Me.dcE_CreRes = New Global.System.Data.DataColumn("E_CreRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreRes)
            Me.dcIniPerImp = New Global.System.Data.DataColumn("IniPerImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIniPerImp.MaxLength = 8
            MyBase.Columns.Add(Me.dcIniPerImp)
            Me.dcFinPerImp = New Global.System.Data.DataColumn("FinPerImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFinPerImp.MaxLength = 8
            MyBase.Columns.Add(Me.dcFinPerImp)
            Me.dcSoloIVS = New Global.System.Data.DataColumn("SoloIVS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSoloIVS.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoloIVS)
            Me.dcCalc_Matr = New Global.System.Data.DataColumn("Calc_Matr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_Matr)
            Me.dcNumOrdCol = New Global.System.Data.DataColumn("NumOrdCol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumOrdCol.MaxLength = 2
            MyBase.Columns.Add(Me.dcNumOrdCol)
            Me.dcRataInps = New Global.System.Data.DataColumn("RataInps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRataInps.MaxLength = 1
            MyBase.Columns.Add(Me.dcRataInps)
            Me.dcFiller007 = New Global.System.Data.DataColumn("Filler007", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller007)
            Me.dcFiller008 = New Global.System.Data.DataColumn("Filler008", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller008)
            Me.dcE_CreDisUni = New Global.System.Data.DataColumn("E_CreDisUni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreDisUni)
            Me.dcE_CreUtiUni = New Global.System.Data.DataColumn("E_CreUtiUni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiUni)
            Me.dcTipo_Cre = New Global.System.Data.DataColumn("Tipo_Cre", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo_Cre)
            Me.dcFlagUni = New Global.System.Data.DataColumn("FlagUni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagUni)
            Me.dcMMIns = New Global.System.Data.DataColumn("MMIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcMMIns.MaxLength = 2
            Me.dcMMIns.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcMMIns)
            Me.dcCodCom = New Global.System.Data.DataColumn("CodCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcUtilIci = New Global.System.Data.DataColumn("UtilIci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcUtilIci.MaxLength = 1
            MyBase.Columns.Add(Me.dcUtilIci)
            Me.dcE_CreUtiNoChiusi = New Global.System.Data.DataColumn("E_CreUtiNoChiusi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiNoChiusi)
            Me.dcE_CreUtiUniNo = New Global.System.Data.DataColumn("E_CreUtiUniNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiUniNo)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcCodComAdd = New Global.System.Data.DataColumn("CodComAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAdd.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAdd)
            Me.dcE_CreUtiRav = New Global.System.Data.DataColumn("E_CreUtiRav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiRav)
            Me.dcE_CrePreUtiMan = New Global.System.Data.DataColumn("E_CrePreUtiMan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CrePreUtiMan)
            Me.dcBloccaUtCre = New Global.System.Data.DataColumn("BloccaUtCre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcBloccaUtCre.MaxLength = 1
            MyBase.Columns.Add(Me.dcBloccaUtCre)
            Me.dcStornaCreTmp = New Global.System.Data.DataColumn("StornaCreTmp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStornaCreTmp.MaxLength = 1
            MyBase.Columns.Add(Me.dcStornaCreTmp)
            Me.dcModIniUt = New Global.System.Data.DataColumn("ModIniUt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcModIniUt.MaxLength = 1
            MyBase.Columns.Add(Me.dcModIniUt)
            Me.dcDatPresIVA = New Global.System.Data.DataColumn("DatPresIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatPresIVA.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPresIVA)
            Me.dcVisConf = New Global.System.Data.DataColumn("VisConf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVisConf.MaxLength = 1
            MyBase.Columns.Add(Me.dcVisConf)
            Me.dcUnicoCI = New Global.System.Data.DataColumn("UnicoCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcUnicoCI.MaxLength = 1
            MyBase.Columns.Add(Me.dcUnicoCI)
            Me.dcTrasProc = New Global.System.Data.DataColumn("TrasProc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTrasProc)
            Me.dcTrasArc = New Global.System.Data.DataColumn("TrasArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcTrasArc)
            Me.dcTrasDicOld = New Global.System.Data.DataColumn("TrasDicOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasDicOld.MaxLength = 4
            MyBase.Columns.Add(Me.dcTrasDicOld)
            Me.dcTrasProcAnno = New Global.System.Data.DataColumn("TrasProcAnno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasProcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcTrasProcAnno)
            Me.dcSedeTAAEnp = New Global.System.Data.DataColumn("SedeTAAEnp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSedeTAAEnp.MaxLength = 4
            MyBase.Columns.Add(Me.dcSedeTAAEnp)
            Me.dcRegione = New Global.System.Data.DataColumn("Regione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRegione.MaxLength = 40
            MyBase.Columns.Add(Me.dcRegione)
            Me.dcSedeInps = New Global.System.Data.DataColumn("SedeInps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSedeInps.MaxLength = 40
            MyBase.Columns.Add(Me.dcSedeInps)
            Me.dcSedeInail = New Global.System.Data.DataColumn("SedeInail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSedeInail.MaxLength = 40
            MyBase.Columns.Add(Me.dcSedeInail)
            Me.dcTrasCI = New Global.System.Data.DataColumn("TrasCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasCI.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrasCI)
            Me.dcE_CreUtiStor = New Global.System.Data.DataColumn("E_CreUtiStor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiStor)
            Me.dcFiller009 = New Global.System.Data.DataColumn("Filler009", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller009)
            Me.dcFiller010 = New Global.System.Data.DataColumn("Filler010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller010)
            Me.dcE_AltCont = New Global.System.Data.DataColumn("E_AltCont", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_AltCont)
            Me.dcE_AltPag = New Global.System.Data.DataColumn("E_AltPag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_AltPag)
            Me.dcE_AltPro = New Global.System.Data.DataColumn("E_AltPro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_AltPro)
            Me.dcE_AltNoUti = New Global.System.Data.DataColumn("E_AltNoUti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_AltNoUti)
            Me.dcIvaFino10 = New Global.System.Data.DataColumn("IvaFino10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIvaFino10.MaxLength = 1
            MyBase.Columns.Add(Me.dcIvaFino10)
            Me.dcIvaEcc10 = New Global.System.Data.DataColumn("IvaEcc10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIvaEcc10.MaxLength = 1
            MyBase.Columns.Add(Me.dcIvaEcc10)
            Me.dcCalcCrePreUtiMan = New Global.System.Data.DataColumn("CalcCrePreUtiMan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcCrePreUtiMan)
            Me.dcAnnoConsCre = New Global.System.Data.DataColumn("AnnoConsCre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnoConsCre.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoConsCre)
            Me.dcPANumCer = New Global.System.Data.DataColumn("PANumCer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPANumCer.MaxLength = 16
            MyBase.Columns.Add(Me.dcPANumCer)
            Me.dcE_CreDisVer = New Global.System.Data.DataColumn("E_CreDisVer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreDisVer)
            Me.dcE_CreUtiVerNo = New Global.System.Data.DataColumn("E_CreUtiVerNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiVerNo)
            Me.dcE_CreUtiVer = New Global.System.Data.DataColumn("E_CreUtiVer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_CreUtiVer)
            Me.dcTrimConsCre = New Global.System.Data.DataColumn("TrimConsCre", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTrimConsCre)
            Me.dcCodFisCoob = New Global.System.Data.DataColumn("CodFisCoob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisCoob.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisCoob)
            Me.dcCodIdCood = New Global.System.Data.DataColumn("CodIdCood", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCodIdCood)
            Me.dcCodiceZFU = New Global.System.Data.DataColumn("CodiceZFU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodiceZFU.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodiceZFU)
            Me.dcNumPerZFU = New Global.System.Data.DataColumn("NumPerZFU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumPerZFU.MaxLength = 2
            MyBase.Columns.Add(Me.dcNumPerZFU)
            Me.dcCodFisZFU = New Global.System.Data.DataColumn("CodFisZFU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisZFU.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisZFU)
            Me.dcQuadroZFUIrpef = New Global.System.Data.DataColumn("QuadroZFUIrpef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcQuadroZFUIrpef.MaxLength = 1
            MyBase.Columns.Add(Me.dcQuadroZFUIrpef)
            Me.dcQuadroZFUIrap = New Global.System.Data.DataColumn("QuadroZFUIrap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcQuadroZFUIrap.MaxLength = 1
            MyBase.Columns.Add(Me.dcQuadroZFUIrap)
            Me.dcIvaVY5 = New Global.System.Data.DataColumn("IvaVY5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIvaVY5.MaxLength = 1
            MyBase.Columns.Add(Me.dcIvaVY5)
            Me.dcTrasIntFav = New Global.System.Data.DataColumn("TrasIntFav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasIntFav.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrasIntFav)
            Me.dcTrasDic = New Global.System.Data.DataColumn("TrasDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrasDic.MaxLength = 6
            MyBase.Columns.Add(Me.dcTrasDic)
            Me.dcAnnoRicCre = New Global.System.Data.DataColumn("AnnoRicCre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnoRicCre.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoRicCre)
            Me.dcTotCreIvaDic = New Global.System.Data.DataColumn("TotCreIvaDic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCreIvaDic)
            Me.dcCreIvaNoCTB = New Global.System.Data.DataColumn("CreIvaNoCTB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCreIvaNoCTB.MaxLength = 1
            MyBase.Columns.Add(Me.dcCreIvaNoCTB)
            Me.dcStartUp = New Global.System.Data.DataColumn("StartUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStartUp.MaxLength = 1
            MyBase.Columns.Add(Me.dcStartUp)
            Me.dcSospeso = New Global.System.Data.DataColumn("Sospeso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSospeso.MaxLength = 1
            MyBase.Columns.Add(Me.dcSospeso)
            Me.dcSospesoFinoA = New Global.System.Data.DataColumn("SospesoFinoA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSospesoFinoA.MaxLength = 8
            MyBase.Columns.Add(Me.dcSospesoFinoA)
            Me.dcAccolto = New Global.System.Data.DataColumn("Accolto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAccolto.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolto)
            Me.dcRXsezII = New Global.System.Data.DataColumn("RXsezII", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRXsezII.MaxLength = 1
            MyBase.Columns.Add(Me.dcRXsezII)
            Me.dcCreNo770 = New Global.System.Data.DataColumn("CreNo770", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCreNo770.MaxLength = 1
            MyBase.Columns.Add(Me.dcCreNo770)
            Me.dcNumVerImpTel = New Global.System.Data.DataColumn("NumVerImpTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumVerImpTel.MaxLength = 2
            MyBase.Columns.Add(Me.dcNumVerImpTel)
            Me.dcAggiornatoDaPDS = New Global.System.Data.DataColumn("AggiornatoDaPDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAggiornatoDaPDS.MaxLength = 1
            MyBase.Columns.Add(Me.dcAggiornatoDaPDS)
            Me.dcKeyZFU = New Global.System.Data.DataColumn("KeyZFU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyZFU.MaxLength = 1
            Me.dcKeyZFU.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyZFU)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Storico = New Global.System.Data.DataColumn("Sys_Storico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Storico.MaxLength = 1
            Me.dcSys_Storico.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSys_Storico)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            MyBase.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcF24_003", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcSys_NumArc, Me.dcSys_Storico, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property OldOraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOldOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property KeyAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyAuto
            End Get
        End Property

        Public ReadOnly Property DataRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRif
            End Get
        End Property

        Public ReadOnly Property NumVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Public ReadOnly Property NumOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumOrdine
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodInps
            End Get
        End Property

        Public ReadOnly Property CodSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodSede
            End Get
        End Property

        Public ReadOnly Property CreCompUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreCompUti
            End Get
        End Property

        Public ReadOnly Property CodPrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodPrg
            End Get
        End Property

        Public ReadOnly Property PerInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIns
            End Get
        End Property

        Public ReadOnly Property PerScaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerSca
            End Get
        End Property

        Public ReadOnly Property IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIniPer
            End Get
        End Property

        Public ReadOnly Property FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFinPer
            End Get
        End Property

        Public ReadOnly Property Filler001Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller001
            End Get
        End Property

        Public ReadOnly Property Filler002Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller002
            End Get
        End Property

        Public ReadOnly Property Filler003Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller003
            End Get
        End Property

        Public ReadOnly Property Filler004Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller004
            End Get
        End Property

        Public ReadOnly Property Filler005Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller005
            End Get
        End Property

        Public ReadOnly Property AnnotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property

        Public ReadOnly Property TipoTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoTrib
            End Get
        End Property

        Public ReadOnly Property Filler006Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller006
            End Get
        End Property

        Public ReadOnly Property Filler1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller1
            End Get
        End Property

        Public ReadOnly Property CodEnteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEnte
            End Get
        End Property

        Public ReadOnly Property SedeInaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeIna
            End Get
        End Property

        Public ReadOnly Property Pos1InaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPos1Ina
            End Get
        End Property

        Public ReadOnly Property Pos2InaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPos2Ina
            End Get
        End Property

        Public ReadOnly Property NumInaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIna
            End Get
        End Property
    End Class
End Class

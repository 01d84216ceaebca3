' Declares part of the typed F24_003 table nested in dsTraVer_Dichiarazione. It is a DataTableBase
' subclass that keeps one private DataColumn field per column it knows and fills those fields by
' name in InitVars. The parameterless constructor creates the table under the fixed name F24_003
' and calls InitClass. The other constructor reuses the name of a table passed in and does not
' call InitClass. Both constructors then assign the same five base-class settings. InitVars only
' reads column references and never creates columns, so it has to run after the columns are
' already in the Columns collection.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _F24_003DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Cached column references, one for each name read in InitVars. In this file they are
        ''' assigned only by InitVars, so they hold Nothing until it runs. Adding a column means
        ''' adding both a field here and a matching lookup line there, with the column name spelled
        ''' exactly as the table holds it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOldOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcKeyAuto As DataColumn
        Private dcDataRif As DataColumn
        Private dcNumVer As DataColumn
        Private dcCodTrib As DataColumn
        Private dcNumOrdine As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodInps As DataColumn
        Private dcCodSede As DataColumn
        Private dcCreCompUti As DataColumn
        Private dcCodPrg As DataColumn
        Private dcPerIns As DataColumn
        Private dcPerSca As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        ''' <summary>
        ''' The numbered Filler fields are looked up like every other column. Filler1 further down
        ''' is a different column name from Filler001 and is resolved on its own, so neither can
        ''' stand in for the other.
        ''' </summary>
        Private dcFiller001 As DataColumn
        Private dcFiller002 As DataColumn
        Private dcFiller003 As DataColumn
        Private dcFiller004 As DataColumn
        Private dcFiller005 As DataColumn
        Private dcAnnota As DataColumn
        Private dcTipoTrib As DataColumn
        Private dcFiller006 As DataColumn
        Private dcFiller1 As DataColumn
        Private dcCodEnte As DataColumn
        Private dcSedeIna As DataColumn
        Private dcPos1Ina As DataColumn
        Private dcPos2Ina As DataColumn
        Private dcNumIna As DataColumn
        Private dcCodEnp As DataColumn
        Private dcSedeEnp As DataColumn
        Private dcCodPosEnp As DataColumn
        Private dcE_CreTot As DataColumn
        Private dcE_CrePreUti As DataColumn
        Private dcE_CreUti As DataColumn
        Private dcE_Rimborso As DataColumn
        Private dcE_CreDisp As DataColumn
        Private dcE_CreRes As DataColumn
        Private dcIniPerImp As DataColumn
        Private dcFinPerImp As DataColumn
        Private dcSoloIVS As DataColumn
        Private dcCalc_Matr As DataColumn
        Private dcNumOrdCol As DataColumn
        Private dcRataInps As DataColumn
        Private dcFiller007 As DataColumn
        Private dcFiller008 As DataColumn
        Private dcE_CreDisUni As DataColumn
        Private dcE_CreUtiUni As DataColumn
        Private dcTipo_Cre As DataColumn
        Private dcFlagUni As DataColumn
        Private dcMMIns As DataColumn
        Private dcCodCom As DataColumn
        Private dcUtilIci As DataColumn
        Private dcE_CreUtiNoChiusi As DataColumn
        Private dcE_CreUtiUniNo As DataColumn
        ''' <summary>
        ''' OraVar is a separate field from OldOraVar near the top of the list. Each is filled by
        ''' its own lookup, so renaming or dropping one column leaves the other untouched.
        ''' </summary>
        Private dcOraVar As DataColumn
        Private dcCodComAdd As DataColumn
        Private dcE_CreUtiRav As DataColumn
        Private dcE_CrePreUtiMan As DataColumn
        Private dcBloccaUtCre As DataColumn
        Private dcStornaCreTmp As DataColumn
        Private dcModIniUt As DataColumn
        Private dcDatPresIVA As DataColumn
        Private dcVisConf As DataColumn
        Private dcUnicoCI As DataColumn
        Private dcTrasProc As DataColumn
        Private dcTrasArc As DataColumn
        Private dcTrasDicOld As DataColumn
        Private dcTrasProcAnno As DataColumn
        Private dcSedeTAAEnp As DataColumn
        Private dcRegione As DataColumn
        Private dcSedeInps As DataColumn
        Private dcSedeInail As DataColumn
        Private dcTrasCI As DataColumn
        Private dcE_CreUtiStor As DataColumn
        Private dcFiller009 As DataColumn
        Private dcFiller010 As DataColumn
        Private dcE_AltCont As DataColumn
        Private dcE_AltPag As DataColumn
        Private dcE_AltPro As DataColumn
        Private dcE_AltNoUti As DataColumn
        Private dcIvaFino10 As DataColumn
        Private dcIvaEcc10 As DataColumn
        Private dcCalcCrePreUtiMan As DataColumn
        Private dcAnnoConsCre As DataColumn
        Private dcPANumCer As DataColumn
        Private dcE_CreDisVer As DataColumn
        Private dcE_CreUtiVerNo As DataColumn
        Private dcE_CreUtiVer As DataColumn
        Private dcTrimConsCre As DataColumn
        Private dcCodFisCoob As DataColumn
        Private dcCodIdCood As DataColumn
        Private dcCodiceZFU As DataColumn
        Private dcNumPerZFU As DataColumn
        Private dcCodFisZFU As DataColumn
        Private dcQuadroZFUIrpef As DataColumn
        Private dcQuadroZFUIrap As DataColumn
        Private dcIvaVY5 As DataColumn
        Private dcTrasIntFav As DataColumn
        Private dcTrasDic As DataColumn
        Private dcAnnoRicCre As DataColumn
        Private dcTotCreIvaDic As DataColumn
        Private dcCreIvaNoCTB As DataColumn
        Private dcStartUp As DataColumn
        Private dcSospeso As DataColumn
        Private dcSospesoFinoA As DataColumn
        Private dcAccolto As DataColumn
        Private dcRXsezII As DataColumn
        Private dcCreNo770 As DataColumn
        Private dcNumVerImpTel As DataColumn
        Private dcAggiornatoDaPDS As DataColumn
        Private dcKeyZFU As DataColumn
        ''' <summary>
        ''' The four Sys_ fields close the list here and also close the lookups in InitVars. This
        ''' keeps declaration order and lookup order aligned, which makes a missed pair easy to
        ''' spot.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Storico As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds a fresh table in three steps. The base constructor receives the literal name
        ''' F24_003, then InitClass runs, then the settings block below is applied.
        ''' </summary>
        Friend Sub New()
            MyBase.New("F24_003")
            ' Runs after the base constructor and before the settings are assigned. The
            ' table-based constructor has no such call, so anything InitClass prepares cannot be
            ' assumed on tables built that way.
            InitClass()
            ' These five values are repeated word for word in the table-based constructor. A
            ' change here must be copied there, or the two construction paths will yield tables
            ' whose NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento or ProgramNs differ.
            With Me
                .NomeDatabase = "BNSTUDIO"
                .YearForDbUnico = "0000"
                .Schema = ""
                .OrdineAggiornamento = 1
                .ProgramNs = "daltadex"
            End With
        End Sub

        ''' <summary>
        ''' Reads only TableName from the argument; its columns and rows are not used here. Passing
        ''' Nothing raises a NullReferenceException while the base-constructor argument is
        ''' evaluated, before any setting is assigned.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' Same settings as the parameterless constructor, so both paths end with
            ' OrdineAggiornamento equal to 1 and ProgramNs equal to daltadex.
            With Me
                .NomeDatabase = "BNSTUDIO"
                .YearForDbUnico = "0000"
                .Schema = ""
                .OrdineAggiornamento = 1
                .ProgramNs = "daltadex"
            End With
        End Sub

        ''' <summary>
        ''' Resolves every cached field by name against the current Columns collection and assigns
        ''' each one unconditionally. The method creates nothing, so it is meaningful only after the
        ''' columns exist. Calling it again simply re-reads all references, which refreshes the
        ''' fields if columns have been replaced. A later InitVars call overwrites every field,
        ''' including any that had been set by hand.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup goes through the Columns indexer with a string key. With the standard
            ' DataColumnCollection, an absent name yields Nothing rather than an exception, and
            ' the match ignores case unless two columns differ only by case.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOldOraVar = MyBase.Columns("OldOraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcKeyAuto = MyBase.Columns("KeyAuto")
            Me.dcDataRif = MyBase.Columns("DataRif")
            Me.dcNumVer = MyBase.Columns("NumVer")
            Me.dcCodTrib = MyBase.Columns("CodTrib")
            Me.dcNumOrdine = MyBase.Columns("NumOrdine")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcCodInps = MyBase.Columns("CodInps")
            Me.dcCodSede = MyBase.Columns("CodSede")
            Me.dcCreCompUti = MyBase.Columns("CreCompUti")
            Me.dcCodPrg = MyBase.Columns("CodPrg")
            Me.dcPerIns = MyBase.Columns("PerIns")
            Me.dcPerSca = MyBase.Columns("PerSca")
            Me.dcIniPer = MyBase.Columns("IniPer")
            Me.dcFinPer = MyBase.Columns("FinPer")
            Me.dcFiller001 = MyBase.Columns("Filler001")
            Me.dcFiller002 = MyBase.Columns("Filler002")
            Me.dcFiller003 = MyBase.Columns("Filler003")
            Me.dcFiller004 = MyBase.Columns("Filler004")
            Me.dcFiller005 = MyBase.Columns("Filler005")
            Me.dcAnnota = MyBase.Columns("Annota")
            Me.dcTipoTrib = MyBase.Columns("TipoTrib")
            Me.dcFiller006 = MyBase.Columns("Filler006")
            Me.dcFiller1 = MyBase.Columns("Filler1")
            Me.dcCodEnte = MyBase.Columns("CodEnte")
            Me.dcSedeIna = MyBase.Columns("SedeIna")
            Me.dcPos1Ina = MyBase.Columns("Pos1Ina")
            Me.dcPos2Ina = MyBase.Columns("Pos2Ina")
            Me.dcNumIna = MyBase.Columns("NumIna")
            Me.dcCodEnp = MyBase.Columns("CodEnp")
            Me.dcSedeEnp = MyBase.Columns("SedeEnp")
            Me.dcCodPosEnp = MyBase.Columns("CodPosEnp")
            ' The E_ prefixed fields start here and reappear later in the list, for example
            ' E_CreUtiStor, E_AltCont and E_CreDisVer. The prefix is part of the column name and
            ' has to be kept in the lookup string.
            Me.dcE_CreTot = MyBase.Columns("E_CreTot")
            Me.dcE_CrePreUti = MyBase.Columns("E_CrePreUti")
            Me.dcE_CreUti = MyBase.Columns("E_CreUti")
            Me.dcE_Rimborso = MyBase.Columns("E_Rimborso")
            Me.dcE_CreDisp = MyBase.Columns("E_CreDisp")
            Me.dcE_CreRes = MyBase.Columns("E_CreRes")
            Me.dcIniPerImp = MyBase.Columns("IniPerImp")
            Me.dcFinPerImp = MyBase.Columns("FinPerImp")
            Me.dcSoloIVS = MyBase.Columns("SoloIVS")
            Me.dcCalc_Matr = MyBase.Columns("Calc_Matr")
            Me.dcNumOrdCol = MyBase.Columns("NumOrdCol")
            Me.dcRataInps = MyBase.Columns("RataInps")
            Me.dcFiller007 = MyBase.Columns("Filler007")
            Me.dcFiller008 = MyBase.Columns("Filler008")
            Me.dcE_CreDisUni = MyBase.Columns("E_CreDisUni")
            Me.dcE_CreUtiUni = MyBase.Columns("E_CreUtiUni")
            Me.dcTipo_Cre = MyBase.Columns("Tipo_Cre")
            Me.dcFlagUni = MyBase.Columns("FlagUni")
            Me.dcMMIns = MyBase.Columns("MMIns")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcUtilIci = MyBase.Columns("UtilIci")
            Me.dcE_CreUtiNoChiusi = MyBase.Columns("E_CreUtiNoChiusi")
            Me.dcE_CreUtiUniNo = MyBase.Columns("E_CreUtiUniNo")
            ' Looked up separately from OldOraVar near the top. The two fields end up referring to
            ' the same column only if both names resolve to it.
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcCodComAdd = MyBase.Columns("CodComAdd")
            Me.dcE_CreUtiRav = MyBase.Columns("E_CreUtiRav")
            Me.dcE_CrePreUtiMan = MyBase.Columns("E_CrePreUtiMan")
            Me.dcBloccaUtCre = MyBase.Columns("BloccaUtCre")
            Me.dcStornaCreTmp = MyBase.Columns("StornaCreTmp")
            Me.dcModIniUt = MyBase.Columns("ModIniUt")
            Me.dcDatPresIVA = MyBase.Columns("DatPresIVA")
            Me.dcVisConf = MyBase.Columns("VisConf")
            Me.dcUnicoCI = MyBase.Columns("UnicoCI")
            Me.dcTrasProc = MyBase.Columns("TrasProc")
            Me.dcTrasArc = MyBase.Columns("TrasArc")
            Me.dcTrasDicOld = MyBase.Columns("TrasDicOld")
            Me.dcTrasProcAnno = MyBase.Columns("TrasProcAnno")
            Me.dcSedeTAAEnp = MyBase.Columns("SedeTAAEnp")
            Me.dcRegione = MyBase.Columns("Regione")
            Me.dcSedeInps = MyBase.Columns("SedeInps")
            Me.dcSedeInail = MyBase.Columns("SedeInail")
            Me.dcTrasCI = MyBase.Columns("TrasCI")
            Me.dcE_CreUtiStor = MyBase.Columns("E_CreUtiStor")
            Me.dcFiller009 = MyBase.Columns("Filler009")
            Me.dcFiller010 = MyBase.Columns("Filler010")
            Me.dcE_AltCont = MyBase.Columns("E_AltCont")
            Me.dcE_AltPag = MyBase.Columns("E_AltPag")
            Me.dcE_AltPro = MyBase.Columns("E_AltPro")
            Me.dcE_AltNoUti = MyBase.Columns("E_AltNoUti")
            Me.dcIvaFino10 = MyBase.Columns("IvaFino10")
            Me.dcIvaEcc10 = MyBase.Columns("IvaEcc10")
            ' CalcCrePreUtiMan and E_CrePreUtiMan are distinct names with distinct lookups.
            ' Changing the spelling of either string must match the actual column name, or the
            ' field silently stays Nothing.
            Me.dcCalcCrePreUtiMan = MyBase.Columns("CalcCrePreUtiMan")
            Me.dcAnnoConsCre = MyBase.Columns("AnnoConsCre")
            Me.dcPANumCer = MyBase.Columns("PANumCer")
            Me.dcE_CreDisVer = MyBase.Columns("E_CreDisVer")
            Me.dcE_CreUtiVerNo = MyBase.Columns("E_CreUtiVerNo")
            Me.dcE_CreUtiVer = MyBase.Columns("E_CreUtiVer")
            Me.dcTrimConsCre = MyBase.Columns("TrimConsCre")
            Me.dcCodFisCoob = MyBase.Columns("CodFisCoob")
            Me.dcCodIdCood = MyBase.Columns("CodIdCood")
            Me.dcCodiceZFU = MyBase.Columns("CodiceZFU")
            Me.dcNumPerZFU = MyBase.Columns("NumPerZFU")
            Me.dcCodFisZFU = MyBase.Columns("CodFisZFU")
            Me.dcQuadroZFUIrpef = MyBase.Columns("QuadroZFUIrpef")
            Me.dcQuadroZFUIrap = MyBase.Columns("QuadroZFUIrap")
            Me.dcIvaVY5 = MyBase.Columns("IvaVY5")
            Me.dcTrasIntFav = MyBase.Columns("TrasIntFav")
            Me.dcTrasDic = MyBase.Columns("TrasDic")
            Me.dcAnnoRicCre = MyBase.Columns("AnnoRicCre")
            Me.dcTotCreIvaDic = MyBase.Columns("TotCreIvaDic")
            Me.dcCreIvaNoCTB = MyBase.Columns("CreIvaNoCTB")
            Me.dcStartUp = MyBase.Columns("StartUp")
            Me.dcSospeso = MyBase.Columns("Sospeso")
            Me.dcSospesoFinoA = MyBase.Columns("SospesoFinoA")
            Me.dcAccolto = MyBase.Columns("Accolto")
            Me.dcRXsezII = MyBase.Columns("RXsezII")
            Me.dcCreNo770 = MyBase.Columns("CreNo770")
            Me.dcNumVerImpTel = MyBase.Columns("NumVerImpTel")
            Me.dcAggiornatoDaPDS = MyBase.Columns("AggiornatoDaPDS")
            Me.dcKeyZFU = MyBase.Columns("KeyZFU")
            ' The Sys_ lookups come last, in the same order as their field declarations. Keeping
            ' that order makes it easy to confirm that every declared field has exactly one
            ' assignment.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Storico = MyBase.Columns("Sys_Storico")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            ' Final lookup. The method returns without checking whether any field came back as
            ' Nothing, so a column absent from the table only surfaces when code later
            ' dereferences the matching field.
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
    End Class


End Class

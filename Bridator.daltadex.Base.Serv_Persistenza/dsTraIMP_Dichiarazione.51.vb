' Defines the schema of one table nested in the dataset. InitClass creates each column with a name
' and a CLR type, and gives text columns a maximum length. It stores each column in a field,
' appends it to the base Columns collection, and finishes with a composite unique constraint that
' serves as the primary key. The read-only properties return the same DataColumn objects held in
' those fields, so callers reach row values through column objects rather than string names. Until
' InitClass has run, those fields hold Nothing and each getter returns Nothing. With Option Strict
' Off, implicit narrowing conversions and late binding compile here, so type mismatches surface
' only at run time.
Option Strict Off
Option Explicit On



Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_280DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema in one pass, repeating the same steps for each column: create it,
        ''' configure it, then add it. The constraint line at the end needs all five of its columns
        ''' already in this table's Columns collection, so it has to stay last. Running this method
        ''' a second time on the same table would add columns whose names are already present, and
        ''' DataColumnCollection rejects that with a DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is built with a Nothing expression, so its value is stored rather than
            ' computed. MappingType.Element makes it a child element when the dataset is written
            ' as XML. MaxLength 1 limits this text column to one character, and assigning a longer
            ' string to a row raises an ArgumentException rather than truncating the value.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            ' Six-character text column. The value is kept as a plain string, and nothing here
            ' checks its contents beyond the length limit.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            ' Four-character text column, kept as a plain string like DatVar, with only the length
            ' enforced.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            ' One-character text column; as with FLAG, nothing in the schema restricts which
            ' character it holds.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' First of three columns tagged with a "PK" entry in ExtendedProperties. ADO.NET keeps
            ' that entry as user data and does not act on it; the actual key comes from the
            ' constraint at the end of InitClass. Code that reads the tag finds only these three
            ' columns, while the constraint also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 6
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            ' Second tagged key column, limited to three characters; assigning "ABCD" fails the
            ' length check with an ArgumentException.
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            ' Third tagged key column, also capped at three characters, and also one of the five
            ' columns in the constraint below.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' One-character text column that follows the key columns; the columns after it are
            ' numeric until EsenteIva.
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaDati)
            ' From here most columns are Int64 and have no MaxLength, because MaxLength applies
            ' only to string columns. They accept DBNull by default, so an amount that was never
            ' set reads back as DBNull.Value rather than zero. Values outside the Int64 range
            ' cannot be stored.
            Me.dcPlusv_Rateizz = New System.Data.DataColumn("Plusv_Rateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusv_Rateizz)
            Me.dcPlusv_NoRateizz = New System.Data.DataColumn("Plusv_NoRateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusv_NoRateizz)
            Me.dcComp95c5_Es = New System.Data.DataColumn("Comp95c5_Es", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComp95c5_Es)
            Me.dcComp95c5NoSoc_Es = New System.Data.DataColumn("Comp95c5NoSoc_Es", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComp95c5NoSoc_Es)
            Me.dcSpeseMan = New System.Data.DataColumn("SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeseMan)
            Me.dcSpeseMan_Es = New System.Data.DataColumn("SpeseMan_Es", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeseMan_Es)
            ' Every column follows the same order of steps: assign the field first, then pass it
            ' to Columns.Add. The order matters because Add receives the field. Swapping the two
            ' lines would pass Nothing to Add, which throws, and would leave the matching getter
            ' returning Nothing.
            Me.dcComp95c5Prof_Es = New System.Data.DataColumn("Comp95c5Prof_Es", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComp95c5Prof_Es)
            Me.dcComp95c5NoSocCo_Es = New System.Data.DataColumn("Comp95c5NoSocCo_Es", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComp95c5NoSocCo_Es)
            Me.dcSpeTrasf = New System.Data.DataColumn("SpeTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeTrasf)
            Me.dcImpIndirEsCorr = New System.Data.DataColumn("ImpIndirEsCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpIndirEsCorr)
            Me.dcIMU_IRAP_Ded = New System.Data.DataColumn("IMU_IRAP_Ded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIMU_IRAP_Ded)
            Me.dcDedAuto = New System.Data.DataColumn("DedAuto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDedAuto)
            Me.dcCostiEsCorr = New System.Data.DataColumn("CostiEsCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiEsCorr)
            Me.dcDivInded = New System.Data.DataColumn("DivInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDivInded)
            Me.dcDivBlackList_Ind = New System.Data.DataColumn("DivBlackList_Ind", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDivBlackList_Ind)
            Me.dcInd_RicAltro = New System.Data.DataColumn("Ind_RicAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInd_RicAltro)
            Me.dcInd_RicRemTit = New System.Data.DataColumn("Ind_RicRemTit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInd_RicRemTit)
            Me.dcIntPass_Ind = New System.Data.DataColumn("IntPass_Ind", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntPass_Ind)
            Me.dcSpRappr = New System.Data.DataColumn("SpRappr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpRappr)
            Me.dcRicaviLettF = New System.Data.DataColumn("RicaviLettF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicaviLettF)
            Me.dcAltriProvRic = New System.Data.DataColumn("AltriProvRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriProvRic)
            Me.dcIncrLavInt = New System.Data.DataColumn("IncrLavInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIncrLavInt)
            Me.dcEsistArt93c5 = New System.Data.DataColumn("EsistArt93c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsistArt93c5)
            Me.dcAltreEsInizUltra = New System.Data.DataColumn("AltreEsInizUltra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreEsInizUltra)
            Me.dcRimFinArt93c5 = New System.Data.DataColumn("RimFinArt93c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRimFinArt93c5)
            Me.dcAltreRimFinUltra = New System.Data.DataColumn("AltreRimFinUltra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreRimFinUltra)
            Me.dcRicAggioFisso = New System.Data.DataColumn("RicAggioFisso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicAggioFisso)
            Me.dcEsIniAggFisso = New System.Data.DataColumn("EsIniAggFisso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsIniAggFisso)
            Me.dcRimFinAggFisso = New System.Data.DataColumn("RimFinAggFisso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRimFinAggFisso)
            Me.dcCostiAggFisso = New System.Data.DataColumn("CostiAggFisso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiAggFisso)
            ' Nothing in this method relates columns to one another: no expressions, relations or
            ' defaults are set. Any dependency between amounts is kept by whatever code writes the
            ' rows.
            Me.dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiMatPrime)
            Me.dcAltriCompPosImp = New System.Data.DataColumn("AltriCompPosImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCompPosImp)
            Me.dcCostiProdServ = New System.Data.DataColumn("CostiProdServ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiProdServ)
            Me.dcAltroSpAcqServ = New System.Data.DataColumn("AltroSpAcqServ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltroSpAcqServ)
            Me.dcAltriCostiServ = New System.Data.DataColumn("AltriCostiServ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCostiServ)
            Me.dcLeasingBeniMob = New System.Data.DataColumn("LeasingBeniMob", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLeasingBeniMob)
            Me.dcGodBMobNoFin = New System.Data.DataColumn("GodBMobNoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcGodBMobNoFin)
            Me.dcLeaOltreDurata = New System.Data.DataColumn("LeaOltreDurata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLeaOltreDurata)
            Me.dcAltriCostiGodBeni = New System.Data.DataColumn("AltriCostiGodBeni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCostiGodBeni)
            Me.dcAltreSpProfEst = New System.Data.DataColumn("AltreSpProfEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreSpProfEst)
            Me.dcAltreSpCoCoCo = New System.Data.DataColumn("AltreSpCoCoCo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreSpCoCoCo)
            Me.dcAltreSpP_Terzi = New System.Data.DataColumn("AltreSpP_Terzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreSpP_Terzi)
            Me.dcAltreSpLavDip = New System.Data.DataColumn("AltreSpLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreSpLavDip)
            Me.dcSpBeni516Euro = New System.Data.DataColumn("SpBeni516Euro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpBeni516Euro)
            Me.dcAmmBeniStrum = New System.Data.DataColumn("AmmBeniStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAmmBeniStrum)
            Me.dcAltreQuoteAmm = New System.Data.DataColumn("AltreQuoteAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreQuoteAmm)
            Me.dcAccantonamenti = New System.Data.DataColumn("Accantonamenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccantonamenti)
            Me.dcAbRivisteGiornali = New System.Data.DataColumn("AbRivisteGiornali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAbRivisteGiornali)
            Me.dcAltriOneriGest = New System.Data.DataColumn("AltriOneriGest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriOneriGest)
            Me.dcAssSoloLavoro = New System.Data.DataColumn("AssSoloLavoro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAssSoloLavoro)
            Me.dcAltriCompNeg = New System.Data.DataColumn("AltriCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCompNeg)
            Me.dcAltroGestFin = New System.Data.DataColumn("AltroGestFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltroGestFin)
            Me.dcAltriIntOneriFin = New System.Data.DataColumn("AltriIntOneriFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriIntOneriFin)
            Me.dcBeniLocNoFin = New System.Data.DataColumn("BeniLocNoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcBeniLocNoFin)
            Me.dcBeniLocFin = New System.Data.DataColumn("BeniLocFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcBeniLocFin)
            Me.dcAltriBeniStrum = New System.Data.DataColumn("AltriBeniStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriBeniStrum)
            Me.dcContrAmmSoci = New System.Data.DataColumn("ContrAmmSoci", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcContrAmmSoci)
            Me.dcCanoniB_Strum = New System.Data.DataColumn("CanoniB_Strum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCanoniB_Strum)
            Me.dcRicavi = New System.Data.DataColumn("Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicavi)
            Me.dcAltriProv = New System.Data.DataColumn("AltriProv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriProv)
            Me.dcAltriProvPosTot = New System.Data.DataColumn("AltriProvPosTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriProvPosTot)
            Me.dcEsIniOpere = New System.Data.DataColumn("EsIniOpere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsIniOpere)
            Me.dcRimFinOpere = New System.Data.DataColumn("RimFinOpere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRimFinOpere)
            Me.dcEsIniMerci_Tot = New System.Data.DataColumn("EsIniMerci_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsIniMerci_Tot)
            Me.dcRimFinMerci_Tot = New System.Data.DataColumn("RimFinMerci_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRimFinMerci_Tot)
            ' Despite the Calc suffix, this column is created with a Nothing expression, so the
            ' table never derives its value. It holds whatever a caller stores, and stays DBNull
            ' until then.
            Me.dcSpeAcqServiziCalc = New System.Data.DataColumn("SpeAcqServiziCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeAcqServiziCalc)
            Me.dcEsIniMerci_Min = New System.Data.DataColumn("EsIniMerci_Min", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsIniMerci_Min)
            Me.dcRimFinMerci_Min = New System.Data.DataColumn("RimFinMerci_Min", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRimFinMerci_Min)
            Me.dcAltriCostiServCalc = New System.Data.DataColumn("AltriCostiServCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCostiServCalc)
            Me.dcCostoGodi = New System.Data.DataColumn("CostoGodi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostoGodi)
            Me.dcSpeseLavDip = New System.Data.DataColumn("SpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeseLavDip)
            Me.dcQuoAmmSpe = New System.Data.DataColumn("QuoAmmSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuoAmmSpe)
            ' As with the Calc columns, the Tot and Ind suffixes here do not make the table
            ' aggregate anything; each is an ordinary stored Int64.
            Me.dcAccantonamenti_Tot = New System.Data.DataColumn("Accantonamenti_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccantonamenti_Tot)
            Me.dcAccantonamenti_Ind = New System.Data.DataColumn("Accantonamenti_Ind", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccantonamenti_Ind)
            Me.dcOneriDiversi = New System.Data.DataColumn("OneriDiversi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcOneriDiversi)
            Me.dcGestioneFinCalc = New System.Data.DataColumn("GestioneFinCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcGestioneFinCalc)
            Me.dcInteressiFinCalc = New System.Data.DataColumn("InteressiFinCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInteressiFinCalc)
            Me.dcValBeniStr = New System.Data.DataColumn("ValBeniStr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValBeniStr)
            ' Plain stored Int64 with no expression. The table performs no balancing or arithmetic
            ' across the amount columns.
            Me.dcQuadratura = New System.Data.DataColumn("Quadratura", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuadratura)
            Me.dcReddito = New System.Data.DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddito)
            Me.dcTerFabbImpo = New System.Data.DataColumn("TerFabbImpo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTerFabbImpo)
            ' Int16 instead of Int64, so it holds only -32768 through 32767. Assigning 40000 fails
            ' when the value is converted to the column type, and the row keeps its previous
            ' value.
            Me.dcTerFabbImpo_Flag = New System.Data.DataColumn("TerFabbImpo_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTerFabbImpo_Flag)
            Me.dcPerdCreditiDed = New System.Data.DataColumn("PerdCreditiDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdCreditiDed)
            ' Another Int16 flag column with the same -32768 to 32767 range. It sits next to the
            ' Int64 amount it accompanies, but the schema does not link the two.
            Me.dcPerdCredDed_Flag = New System.Data.DataColumn("PerdCredDed_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdCredDed_Flag)
            Me.dcAltriCompPosDaRed = New System.Data.DataColumn("AltriCompPosDaRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCompPosDaRed)
            Me.dcAltriCompNegDaRed = New System.Data.DataColumn("AltriCompNegDaRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCompNegDaRed)
            Me.dcErogLibDaContab = New System.Data.DataColumn("ErogLibDaContab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibDaContab)
            Me.dcErogLibInded = New System.Data.DataColumn("ErogLibInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibInded)
            Me.dcErogLibDed = New System.Data.DataColumn("ErogLibDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibDed)
            ' Third Int16 flag column, added right after the ErogLib amounts. Its range is the
            ' same as the other flags, and it is not linked to IntPass_Ind.
            Me.dcIntPass_Ind_Flag = New System.Data.DataColumn("IntPass_Ind_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntPass_Ind_Flag)
            Me.dcEsIniBeniDistrutti = New System.Data.DataColumn("EsIniBeniDistrutti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsIniBeniDistrutti)
            Me.dcBeniDistrAggio = New System.Data.DataColumn("BeniDistrAggio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcBeniDistrAggio)
            Me.dcMaggiorazioni = New System.Data.DataColumn("Maggiorazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcMaggiorazioni)
            Me.dcTrasferimenti = New System.Data.DataColumn("Trasferimenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTrasferimenti)
            Me.dcMinusvalenzeF23 = New System.Data.DataColumn("MinusvalenzeF23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcMinusvalenzeF23)
            Me.dcAccTFRFondi = New System.Data.DataColumn("AccTFRFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccTFRFondi)
            ' One-character text column among the numeric ones; its length limit works the same
            ' way as FLAG's.
            Me.dcEsenteIva = New System.Data.DataColumn("EsenteIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsenteIva.MaxLength = 1
            MyBase.Columns.Add(Me.dcEsenteIva)
            Me.dcVolAff = New System.Data.DataColumn("VolAff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcVolAff)
            Me.dcAltreOp = New System.Data.DataColumn("AltreOp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltreOp)
            Me.dcIva = New System.Data.DataColumn("Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIva)
            Me.dcIvaDiCuiAnniPrec = New System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaDiCuiAnniPrec)
            Me.dcIvaDiCuiAnnoCorr = New System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaDiCuiAnnoCorr)
            Me.dcIvaIntrattenimento = New System.Data.DataColumn("IvaIntrattenimento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaIntrattenimento)
            Me.dcAltraIva = New System.Data.DataColumn("AltraIva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltraIva)
            Me.dcF32_StudiB = New System.Data.DataColumn("F32_StudiB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcF32_StudiB)
            Me.dcF35_StudiC = New System.Data.DataColumn("F35_StudiC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcF35_StudiC)
            Me.dcSplitPayment = New System.Data.DataColumn("SplitPayment", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSplitPayment)
            Me.dcIntCanoniImm_Tot = New System.Data.DataColumn("IntCanoniImm_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntCanoniImm_Tot)
            Me.dcIntCanoniMat_Tot = New System.Data.DataColumn("IntCanoniMat_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntCanoniMat_Tot)
            Me.dcIntCanoniImm_Ded = New System.Data.DataColumn("IntCanoniImm_Ded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntCanoniImm_Ded)
            Me.dcIntCanoniMat_Ded = New System.Data.DataColumn("IntCanoniMat_Ded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntCanoniMat_Ded)
            ' A stored total rather than a computed one, since its expression is Nothing. Keeping
            ' it in step with other columns is up to the code that fills the row.
            Me.dcTotCompPosNeg = New System.Data.DataColumn("TotCompPosNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCompPosNeg)
            ' Five-character text column. It has no "PK" tag, yet it is one of the five columns in
            ' the unique constraint below.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 5
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' AutoIncrement with seed 1 and step 1 numbers new rows that arrive without a value:
            ' the first gets 1, the second 2, the third 3. With AllowDBNull set to false, an
            ' explicit attempt to store DBNull here is rejected.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Required Int32 with no counter and no default value. Each row must receive a value
            ' before it is added to the table, or adding it raises NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Added after the system columns, so it comes last among the columns added here.
            ' Ordinal-based code sees it after Sys_NumDic.
            Me.dcSopravv_NoRateizz = New System.Data.DataColumn("Sopravv_NoRateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSopravv_NoRateizz)
            ' The True argument makes this constraint the table's primary key, so all five columns
            ' become non-nullable. Rows.Find then takes values in this order: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. While constraints are
            ' enforced, rows ("A","B","C","X",1) and ("A","B","C","X",2) can coexist, but a second
            ' row repeating all five values raises a ConstraintException.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("UqcIMP_280", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
        ''' <summary>
        ''' Returns the column object InitClass created, the same instance held in Columns. Changing
        ''' one of its properties, such as MaxLength, changes the live schema for every row.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the field directly without a lookup by name, so it costs nothing to call
        ''' repeatedly but gives Nothing if read before InitClass.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' Indexing a row with this object, as in row(table.OraVarColumn), skips the name lookup.
        ''' It also fails at compile time if the property is renamed, which row("OraVar") would not.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Each call returns the same object for the life of the table, so callers can hold on to
        ''' it instead of calling the property again.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' First key column getter. Together with the next two getters and the Sys_NumArc and
        ''' Sys_Identity columns, it gives the value order for Rows.Find, for example Find(New
        ''' Object() {"A", "B", "C", "X", 1}).
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        ''' <summary>
        ''' Second key column getter. Its column accepts at most three characters, and a value
        ''' longer than that is rejected on assignment.
        ''' </summary>
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Third key column getter. Since the constraint is the primary key, this column cannot
        ''' hold DBNull even though InitClass never sets AllowDBNull on it.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the one-character ForzaDati text column; its DataType is String, so reading it
        ''' from a row yields a String or DBNull.Value.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        ''' <summary>
        ''' First of the Int64 amount getters. The column's DataType is Int64, so a value read from
        ''' a row is a Long or DBNull.Value and must be checked before arithmetic.
        ''' </summary>
        Public ReadOnly Property Plusv_RateizzColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusv_Rateizz
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Int64 column added right after Plusv_Rateizz. The schema does not link the
        ''' two amounts.
        ''' </summary>
        Public ReadOnly Property Plusv_NoRateizzColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusv_NoRateizz
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column. With Option Strict Off, assigning a String such as "12" to a
        ''' row through this column compiles, and the conversion is attempted at run time.
        ''' </summary>
        Public ReadOnly Property Comp95c5_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5_Es
            End Get
        End Property
        
        Public ReadOnly Property Comp95c5NoSoc_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5NoSoc_Es
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column whose value is nullable, because InitClass leaves AllowDBNull at
        ''' its default of true.
        ''' </summary>
        Public ReadOnly Property SpeseManColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseMan
            End Get
        End Property
        
        Public ReadOnly Property SpeseMan_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseMan_Es
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Int64 column built in the same create-then-add sequence as its neighbours;
        ''' it has no MaxLength, since that setting is ignored for non-string types.
        ''' </summary>
        Public ReadOnly Property Comp95c5Prof_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5Prof_Es
            End Get
        End Property
        
        Public ReadOnly Property Comp95c5NoSocCo_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5NoSocCo_Es
            End Get
        End Property
        
        Public ReadOnly Property SpeTrasfColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeTrasf
            End Get
        End Property
        
        Public ReadOnly Property ImpIndirEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIndirEsCorr
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column. When the dataset is written as XML, this column appears as a
        ''' child element named IMU_IRAP_Ded because of MappingType.Element.
        ''' </summary>
        Public ReadOnly Property IMU_IRAP_DedColumn() As System.Data.DataColumn
            Get
                Return Me.dcIMU_IRAP_Ded
            End Get
        End Property
        
        Public ReadOnly Property DedAutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcDedAuto
            End Get
        End Property
        
        Public ReadOnly Property CostiEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiEsCorr
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column that stays DBNull until set. Code summing amounts must treat
        ''' DBNull as absent, since adding DBNull.Value to a number fails.
        ''' </summary>
        Public ReadOnly Property DivIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcDivInded
            End Get
        End Property
        
        Public ReadOnly Property DivBlackList_IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcDivBlackList_Ind
            End Get
        End Property
        
        Public ReadOnly Property Ind_RicAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcInd_RicAltro
            End Get
        End Property
        
        Public ReadOnly Property Ind_RicRemTitColumn() As System.Data.DataColumn
            Get
                Return Me.dcInd_RicRemTit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Int64 amount column; its Int16 companion IntPass_Ind_Flag is a separate
        ''' column with its own field.
        ''' </summary>
        Public ReadOnly Property IntPass_IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcIntPass_Ind
            End Get
        End Property
        
        Public ReadOnly Property SpRapprColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpRappr
            End Get
        End Property
        
        Public ReadOnly Property RicaviLettFColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicaviLettF
            End Get
        End Property
        
        Public ReadOnly Property AltriProvRicColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriProvRic
            End Get
        End Property
        
        Public ReadOnly Property IncrLavIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcIncrLavInt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column named "EsistArt93c5"; the getter adds "Column" to the stored name,
        ''' and the same convention holds for every getter.
        ''' </summary>
        Public ReadOnly Property EsistArt93c5Column() As System.Data.DataColumn
            Get
                Return Me.dcEsistArt93c5
            End Get
        End Property
        
        Public ReadOnly Property AltreEsInizUltraColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreEsInizUltra
            End Get
        End Property
        
        Public ReadOnly Property RimFinArt93c5Column() As System.Data.DataColumn
            Get
                Return Me.dcRimFinArt93c5
            End Get
        End Property
        
        Public ReadOnly Property AltreRimFinUltraColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreRimFinUltra
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column and performs no lookup or null check, so its result depends only
        ''' on InitClass having run.
        ''' </summary>
        Public ReadOnly Property RicAggioFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAggioFisso
            End Get
        End Property
        
        Public ReadOnly Property EsIniAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcEsIniAggFisso
            End Get
        End Property
        
        Public ReadOnly Property RimFinAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRimFinAggFisso
            End Get
        End Property
        
        Public ReadOnly Property CostiAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiAggFisso
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column. Its Ordinal follows the order of the Add calls in InitClass, so
        ''' reordering those calls changes index-based access.
        ''' </summary>
        Public ReadOnly Property CostiMatPrimeColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property AltriCompPosImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCompPosImp
            End Get
        End Property
        
        Public ReadOnly Property CostiProdServColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiProdServ
            End Get
        End Property
        
        Public ReadOnly Property AltroSpAcqServColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltroSpAcqServ
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column that has no expression, so unlike a computed column it can be
        ''' written directly.
        ''' </summary>
        Public ReadOnly Property AltriCostiServColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCostiServ
            End Get
        End Property
        
        Public ReadOnly Property LeasingBeniMobColumn() As System.Data.DataColumn
            Get
                Return Me.dcLeasingBeniMob
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an Int64 column; DataColumn itself holds no values, which live in the rows and
        ''' are read through this object as an index.
        ''' </summary>
        Public ReadOnly Property GodBMobNoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcGodBMobNoFin
            End Get
        End Property
        
        Public ReadOnly Property LeaOltreDurataColumn() As System.Data.DataColumn
            Get
                Return Me.dcLeaOltreDurata
            End Get
        End Property
        
        Public ReadOnly Property AltriCostiGodBeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCostiGodBeni
            End Get
        End Property
        
        ''' <summary>
        ''' Last getter in this part of the class. Like the others, it returns the field assigned in
        ''' InitClass and never creates a column itself.
        ''' </summary>
        Public ReadOnly Property AltreSpProfEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpProfEst
            End Get
        End Property
        
    End Class
    
End Class

' Part of a dataset class whose nested table type caches references to its columns in typed
' fields. The table class derives from the framework's table base and implements IEnumerable, and
' this part of it adds only the InitVars routine. InitVars looks up each column by its literal
' name in the base Columns collection and stores the result in a field named dc followed by that
' same name. Other members of the table can then reach a column through its field instead of
' searching by name each time. That only works once InitVars has run against the columns the table
' actually holds.
Imports System
Imports System.Collections

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Rebinds every cached column field from the base Columns collection by name. Call it
        ''' after the columns have been added to the table, and again whenever the column set is
        ''' rebuilt or replaced. Until then, the fields keep whatever they held before and can point
        ''' at columns the table no longer contains. Each assignment stands alone: none reads
        ''' another field, so the order of the lines carries no meaning. It is Friend, so only code
        ''' in the same assembly can trigger the rebinding.
        ''' </summary>
        Friend Sub InitVars()
            ' Pattern used on every line: the string literal is the schema column name, and the
            ' field is that name with dc in front. Renaming a column in the schema means changing
            ' both the literal and the field here. A mismatched literal still compiles and only
            ' shows up when the field is used.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOldOraVar = MyBase.Columns("OldOraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            ' Var_Data and OldVar_Ora are separate columns from DatVar and OldOraVar above, each
            ' with its own field. Code that reads one of these fields does not see values stored
            ' in the other columns.
            Me.dcVar_Data = MyBase.Columns("Var_Data")
            Me.dcOldVar_Ora = MyBase.Columns("OldVar_Ora")
            ' The Filler columns appear throughout this routine in non-numeric order, for example
            ' Filler001 here and Filler01 to Filler09 just below. Each literal must match the
            ' schema exactly, including leading zeros and digit count. Filler001 and Filler01 are
            ' two distinct names and bind two distinct fields.
            Me.dcFiller001 = MyBase.Columns("Filler001")
            Me.dcPronSta = MyBase.Columns("PronSta")
            Me.dcForzatura = MyBase.Columns("Forzatura")
            Me.dcAggOmnibus = MyBase.Columns("AggOmnibus")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcFiller03 = MyBase.Columns("Filler03")
            Me.dcFiller04 = MyBase.Columns("Filler04")
            Me.dcFiller05 = MyBase.Columns("Filler05")
            Me.dcFiller06 = MyBase.Columns("Filler06")
            Me.dcFiller07 = MyBase.Columns("Filler07")
            Me.dcFiller08 = MyBase.Columns("Filler08")
            Me.dcFiller09 = MyBase.Columns("Filler09")
            Me.dcTipoStampa = MyBase.Columns("TipoStampa")
            Me.dcDisplaySt = MyBase.Columns("DisplaySt")
            Me.dcModVer = MyBase.Columns("ModVer")
            Me.dcCodAbi = MyBase.Columns("CodAbi")
            Me.dcCodCab = MyBase.Columns("CodCab")
            Me.dcCodAzINPS = MyBase.Columns("CodAzINPS")
            Me.dcCodSede = MyBase.Columns("CodSede")
            Me.dcSedeIna = MyBase.Columns("SedeIna")
            Me.dcPos1Ina = MyBase.Columns("Pos1Ina")
            Me.dcPos2Ina = MyBase.Columns("Pos2Ina")
            Me.dcFiller = MyBase.Columns("Filler")
            Me.dcMatrInps = MyBase.Columns("MatrInps")
            Me.dcFiliale = MyBase.Columns("Filiale")
            Me.dcFillerSim = MyBase.Columns("FillerSim")
            Me.dcRicalc = MyBase.Columns("Ricalc")
            Me.dcNoMessag = MyBase.Columns("NoMessag")
            Me.dcPerCorr = MyBase.Columns("PerCorr")
            Me.dcFiller138 = MyBase.Columns("Filler138")
            Me.dcPerUltimo = MyBase.Columns("PerUltimo")
            Me.dcFlagVarPer = MyBase.Columns("FlagVarPer")
            Me.dcFiller068 = MyBase.Columns("Filler068")
            Me.dcFiller069 = MyBase.Columns("Filler069")
            Me.dcFiller070 = MyBase.Columns("Filler070")
            Me.dcNumGG = MyBase.Columns("NumGG")
            Me.dcMagg = MyBase.Columns("Magg")
            Me.dcFiller071 = MyBase.Columns("Filler071")
            Me.dcFiller072 = MyBase.Columns("Filler072")
            Me.dcFiller073 = MyBase.Columns("Filler073")
            Me.dcNumGGIva = MyBase.Columns("NumGGIva")
            Me.dcMaggIva = MyBase.Columns("MaggIva")
            Me.dcFlagVarIva = MyBase.Columns("FlagVarIva")
            Me.dcFiller074 = MyBase.Columns("Filler074")
            Me.dcFiller075 = MyBase.Columns("Filler075")
            Me.dcFiller076 = MyBase.Columns("Filler076")
            ' Filler084 to Filler093 are bound here, separated from the other Filler runs by named
            ' columns. When looking for a given filler field, search by its name rather than by
            ' its position in this list.
            Me.dcFiller084 = MyBase.Columns("Filler084")
            Me.dcFiller085 = MyBase.Columns("Filler085")
            Me.dcFiller086 = MyBase.Columns("Filler086")
            Me.dcFiller087 = MyBase.Columns("Filler087")
            Me.dcFiller088 = MyBase.Columns("Filler088")
            Me.dcFiller089 = MyBase.Columns("Filler089")
            Me.dcFiller090 = MyBase.Columns("Filler090")
            Me.dcFiller091 = MyBase.Columns("Filler091")
            Me.dcFiller092 = MyBase.Columns("Filler092")
            Me.dcFiller093 = MyBase.Columns("Filler093")
            Me.dcFlagVarUni = MyBase.Columns("FlagVarUni")
            Me.dcFiller094 = MyBase.Columns("Filler094")
            Me.dcFiller097 = MyBase.Columns("Filler097")
            Me.dcFiller098 = MyBase.Columns("Filler098")
            Me.dcFiller099 = MyBase.Columns("Filler099")
            Me.dcFiller100 = MyBase.Columns("Filler100")
            Me.dcFiller106 = MyBase.Columns("Filler106")
            ' Filler095 and Filler096 come after Filler106, and Filler101 after those. Because the
            ' assignments are independent, this ordering has no effect, and a new column can be
            ' bound anywhere in the list.
            Me.dcFiller095 = MyBase.Columns("Filler095")
            Me.dcFiller096 = MyBase.Columns("Filler096")
            Me.dcFiller101 = MyBase.Columns("Filler101")
            Me.dcFiller024 = MyBase.Columns("Filler024")
            Me.dcFiller025 = MyBase.Columns("Filler025")
            Me.dcFiller026 = MyBase.Columns("Filler026")
            Me.dcFiller027 = MyBase.Columns("Filler027")
            Me.dcFiller028 = MyBase.Columns("Filler028")
            Me.dcFiller029 = MyBase.Columns("Filler029")
            Me.dcFiller030 = MyBase.Columns("Filler030")
            Me.dcFiller031 = MyBase.Columns("Filler031")
            Me.dcFiller032 = MyBase.Columns("Filler032")
            Me.dcFiller033 = MyBase.Columns("Filler033")
            Me.dcFiller034 = MyBase.Columns("Filler034")
            Me.dcFiller035 = MyBase.Columns("Filler035")
            Me.dcFiller036 = MyBase.Columns("Filler036")
            Me.dcFiller037 = MyBase.Columns("Filler037")
            Me.dcFiller038 = MyBase.Columns("Filler038")
            Me.dcFiller039 = MyBase.Columns("Filler039")
            Me.dcFiller040 = MyBase.Columns("Filler040")
            Me.dcFiller041 = MyBase.Columns("Filler041")
            Me.dcFiller042 = MyBase.Columns("Filler042")
            Me.dcFiller043 = MyBase.Columns("Filler043")
            Me.dcFiller044 = MyBase.Columns("Filler044")
            Me.dcFiller045 = MyBase.Columns("Filler045")
            Me.dcFiller046 = MyBase.Columns("Filler046")
            Me.dcFiller047 = MyBase.Columns("Filler047")
            Me.dcFiller048 = MyBase.Columns("Filler048")
            Me.dcFiller049 = MyBase.Columns("Filler049")
            ' DataRifF24 and TipoF24 get their own fields like any other column. The F24 suffix is
            ' part of the column names and is matched literally.
            Me.dcDataRifF24 = MyBase.Columns("DataRifF24")
            Me.dcTipoF24 = MyBase.Columns("TipoF24")
            Me.dcFlagVarRav = MyBase.Columns("FlagVarRav")
            Me.dcBloccaRateUni = MyBase.Columns("BloccaRateUni")
            Me.dcBloccaRateUni2001 = MyBase.Columns("BloccaRateUni2001")
            Me.dcBloccaRateIvaNoUni = MyBase.Columns("BloccaRateIvaNoUni")
            Me.dcPerVersDaRic = MyBase.Columns("PerVersDaRic")
            Me.dcFiller050 = MyBase.Columns("Filler050")
            Me.dcFiller051 = MyBase.Columns("Filler051")
            Me.dcFiller052 = MyBase.Columns("Filler052")
            Me.dcFiller053 = MyBase.Columns("Filler053")
            Me.dcFiller054 = MyBase.Columns("Filler054")
            Me.dcFiller055 = MyBase.Columns("Filler055")
            Me.dcFiller056 = MyBase.Columns("Filler056")
            Me.dcFiller057 = MyBase.Columns("Filler057")
            Me.dcFiller058 = MyBase.Columns("Filler058")
            Me.dcFiller059 = MyBase.Columns("Filler059")
            Me.dcFiller060 = MyBase.Columns("Filler060")
            Me.dcFiller061 = MyBase.Columns("Filler061")
            Me.dcFiller062 = MyBase.Columns("Filler062")
            Me.dcFiller102 = MyBase.Columns("Filler102")
            Me.dcFiller103 = MyBase.Columns("Filler103")
            Me.dcFiller104 = MyBase.Columns("Filler104")
            Me.dcFiller105 = MyBase.Columns("Filler105")
            Me.dcTipoCons = MyBase.Columns("TipoCons")
            Me.dcNumCc = MyBase.Columns("NumCc")
            Me.dcFiller023 = MyBase.Columns("Filler023")
            Me.dcCodiceFornitore = MyBase.Columns("CodiceFornitore")
            Me.dcCodFisIntestatario = MyBase.Columns("CodFisIntestatario")
            ' These columns form pairs whose names differ only by a trailing N: DataRifCon with
            ' DataRifConN, and NumVerCon with NumVerConN. The same pattern recurs for the Cnc
            ' columns below. Each name binds its own field, so the N and non-N fields are never
            ' interchangeable.
            Me.dcDataRifCon = MyBase.Columns("DataRifCon")
            Me.dcNumVerCon = MyBase.Columns("NumVerCon")
            Me.dcDataRifConN = MyBase.Columns("DataRifConN")
            Me.dcNumVerConN = MyBase.Columns("NumVerConN")
            Me.dcVarCon = MyBase.Columns("VarCon")
            Me.dcDatVarOmn = MyBase.Columns("DatVarOmn")
            ' The Cnc group mirrors the Con group above in its set of names: DataRifCnc,
            ' NumVerCnc, their N variants, and VarCnc. A column added to one group is not picked
            ' up by the other unless it is bound here too.
            Me.dcDataRifCnc = MyBase.Columns("DataRifCnc")
            Me.dcNumVerCnc = MyBase.Columns("NumVerCnc")
            Me.dcDataRifCncN = MyBase.Columns("DataRifCncN")
            Me.dcNumVerCncN = MyBase.Columns("NumVerCncN")
            Me.dcVarCnc = MyBase.Columns("VarCnc")
            Me.dcVar_SiglaOp = MyBase.Columns("Var_SiglaOp")
            Me.dcCodCIN = MyBase.Columns("CodCIN")
            Me.dcCodSedeDM10 = MyBase.Columns("CodSedeDM10")
            Me.dcFiller067 = MyBase.Columns("Filler067")
            Me.dcCodCabAdd = MyBase.Columns("CodCabAdd")
            Me.dcFiller080 = MyBase.Columns("Filler080")
            Me.dcFiller081 = MyBase.Columns("Filler081")
            Me.dcCodSia = MyBase.Columns("CodSia")
            Me.dcCodSiaVeic = MyBase.Columns("CodSiaVeic")
            Me.dcAbiRif = MyBase.Columns("AbiRif")
            Me.dcCabRif = MyBase.Columns("CabRif")
            ' The columns ending in 9 follow the same naming scheme as the Con and Cnc groups,
            ' with Acc and Sal variants. Each has its own N counterpart and its own field. The
            ' literals mix Ici9 and ICI9 casing exactly as written, and the field names copy that
            ' casing.
            Me.dcTraSErrorICI9 = MyBase.Columns("TraSErrorICI9")
            Me.dcTraAErrorICI9 = MyBase.Columns("TraAErrorICI9")
            Me.dcVarAccIci9 = MyBase.Columns("VarAccIci9")
            Me.dcDatAccRifIci9 = MyBase.Columns("DatAccRifIci9")
            Me.dcNumAccVerIci9 = MyBase.Columns("NumAccVerIci9")
            Me.dcDatAccRifIciN9 = MyBase.Columns("DatAccRifIciN9")
            Me.dcNumAccVerIciN9 = MyBase.Columns("NumAccVerIciN9")
            Me.dcVarSalIci9 = MyBase.Columns("VarSalIci9")
            Me.dcDatSalRifIci9 = MyBase.Columns("DatSalRifIci9")
            Me.dcNumSalVerIci9 = MyBase.Columns("NumSalVerIci9")
            Me.dcDatSalRifIciN9 = MyBase.Columns("DatSalRifIciN9")
            Me.dcNumSalVerIciN9 = MyBase.Columns("NumSalVerIciN9")
            Me.dcOraVarOmn = MyBase.Columns("OraVarOmn")
            Me.dcTipoCalcolo = MyBase.Columns("TipoCalcolo")
            Me.dcDataRiaCr = MyBase.Columns("DataRiaCr")
            Me.dcVarRiac = MyBase.Columns("VarRiac")
            Me.dcDataRicPer = MyBase.Columns("DataRicPer")
            Me.dcVarRic = MyBase.Columns("VarRic")
            ' OraVar and Var_Ora are bound here, apart from OldOraVar and OldVar_Ora near the top
            ' of the routine. Each of the four is its own column with its own field.
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcVar_Ora = MyBase.Columns("Var_Ora")
            Me.dcFiller065 = MyBase.Columns("Filler065")
            Me.dcFiller066 = MyBase.Columns("Filler066")
            ' PerIniUtil, NVerRiaCr and NVerRicPer sit between filler runs. They bind like every
            ' other column and depend on nothing bound before them.
            Me.dcPerIniUtil = MyBase.Columns("PerIniUtil")
            Me.dcNVerRiaCr = MyBase.Columns("NVerRiaCr")
            Me.dcNVerRicPer = MyBase.Columns("NVerRicPer")
            Me.dcFiller006 = MyBase.Columns("Filler006")
            Me.dcFiller007 = MyBase.Columns("Filler007")
            Me.dcFiller008 = MyBase.Columns("Filler008")
            Me.dcFiller009 = MyBase.Columns("Filler009")
            Me.dcFiller010 = MyBase.Columns("Filler010")
            Me.dcFiller011 = MyBase.Columns("Filler011")
            Me.dcFiller012 = MyBase.Columns("Filler012")
            Me.dcFiller013 = MyBase.Columns("Filler013")
            Me.dcFiller014 = MyBase.Columns("Filler014")
            Me.dcFiller015 = MyBase.Columns("Filler015")
            Me.dcFiller016 = MyBase.Columns("Filler016")
            Me.dcFiller017 = MyBase.Columns("Filler017")
            Me.dcFiller018 = MyBase.Columns("Filler018")
            Me.dcFiller019 = MyBase.Columns("Filler019")
            Me.dcFiller020 = MyBase.Columns("Filler020")
            Me.dcFiller021 = MyBase.Columns("Filler021")
            Me.dcFiller082 = MyBase.Columns("Filler082")
            Me.dcFiller083 = MyBase.Columns("Filler083")
            Me.dcFiller077 = MyBase.Columns("Filler077")
            Me.dcFiller078 = MyBase.Columns("Filler078")
            Me.dcDataRifRav = MyBase.Columns("DataRifRav")
            Me.dcNumVerRav = MyBase.Columns("NumVerRav")
            Me.dcBanca = MyBase.Columns("Banca")
            Me.dcAgenzia = MyBase.Columns("Agenzia")
            Me.dcProv = MyBase.Columns("Prov")
            Me.dcUtilCred = MyBase.Columns("UtilCred")
            Me.dcPaeseIBAN = MyBase.Columns("PaeseIBAN")
            Me.dcCodCont = MyBase.Columns("CodCont")
            Me.dcFiller063 = MyBase.Columns("Filler063")
            Me.dcFiller064 = MyBase.Columns("Filler064")
            Me.dcPerVersDaRicFin = MyBase.Columns("PerVersDaRicFin")
            Me.dcFiller002 = MyBase.Columns("Filler002")
            Me.dcFiller003 = MyBase.Columns("Filler003")
            ' The long Filler110 to Filler137 run is followed by Filler107, Filler004, Filler005
            ' and Filler022 out of sequence. A gap in the numbering here does not mean a field is
            ' missing. It only means that name is bound on some other line of this routine, or not
            ' at all.
            Me.dcFiller110 = MyBase.Columns("Filler110")
            Me.dcFiller111 = MyBase.Columns("Filler111")
            Me.dcFiller112 = MyBase.Columns("Filler112")
            Me.dcFiller113 = MyBase.Columns("Filler113")
            Me.dcFiller114 = MyBase.Columns("Filler114")
            Me.dcFiller115 = MyBase.Columns("Filler115")
            Me.dcFiller116 = MyBase.Columns("Filler116")
            Me.dcFiller117 = MyBase.Columns("Filler117")
            Me.dcFiller118 = MyBase.Columns("Filler118")
            Me.dcFiller119 = MyBase.Columns("Filler119")
            Me.dcFiller120 = MyBase.Columns("Filler120")
            Me.dcFiller121 = MyBase.Columns("Filler121")
            Me.dcFiller122 = MyBase.Columns("Filler122")
            Me.dcFiller123 = MyBase.Columns("Filler123")
            Me.dcFiller124 = MyBase.Columns("Filler124")
            Me.dcFiller125 = MyBase.Columns("Filler125")
            Me.dcFiller126 = MyBase.Columns("Filler126")
            Me.dcFiller127 = MyBase.Columns("Filler127")
            Me.dcFiller128 = MyBase.Columns("Filler128")
            Me.dcFiller129 = MyBase.Columns("Filler129")
            Me.dcFiller130 = MyBase.Columns("Filler130")
            Me.dcFiller131 = MyBase.Columns("Filler131")
            Me.dcFiller132 = MyBase.Columns("Filler132")
            Me.dcFiller133 = MyBase.Columns("Filler133")
            Me.dcFiller134 = MyBase.Columns("Filler134")
            Me.dcFiller135 = MyBase.Columns("Filler135")
            Me.dcFiller136 = MyBase.Columns("Filler136")
            Me.dcFiller137 = MyBase.Columns("Filler137")
            Me.dcFiller107 = MyBase.Columns("Filler107")
            Me.dcFiller004 = MyBase.Columns("Filler004")
            Me.dcFiller005 = MyBase.Columns("Filler005")
            Me.dcFiller022 = MyBase.Columns("Filler022")
            ' DatVarPar and OraVarPar form a date and time style pair of names, like DatVar and
            ' OraVar elsewhere in the list. Each is bound on its own.
            Me.dcDatVarPar = MyBase.Columns("DatVarPar")
            Me.dcOraVarPar = MyBase.Columns("OraVarPar")
            Me.dcMatCIPAG = MyBase.Columns("MatCIPAG")
            Me.dcCodComp = MyBase.Columns("CodComp")
            Me.dcProCCIAA = MyBase.Columns("ProCCIAA")
            ' TipoConsZERO and TipoCons1000 are distinct from the TipoCons column bound earlier.
            ' Likewise, CodiceFornitoreZERO below is distinct from CodiceFornitore, and each binds
            ' a separate field.
            Me.dcTipoConsZERO = MyBase.Columns("TipoConsZERO")
            Me.dcTipoCons1000 = MyBase.Columns("TipoCons1000")
            Me.dcDatFinVal = MyBase.Columns("DatFinVal")
            Me.dcMailInviataVers = MyBase.Columns("MailInviataVers")
            Me.dcMailInviataVersNew = MyBase.Columns("MailInviataVersNew")
            Me.dcF24Sempl = MyBase.Columns("F24Sempl")
            Me.dcCodiceFornitoreZERO = MyBase.Columns("CodiceFornitoreZERO")
            Me.dcPredefinito = MyBase.Columns("Predefinito")
            Me.dcUnicoAddebito = MyBase.Columns("UnicoAddebito")
            Me.dcCodiceIBAN = MyBase.Columns("CodiceIBAN")
            ' The BarCod names bound here are BarCod2, BarCod4 to BarCod9, and BarCod6_2. A field
            ' exists only for the names this routine lists, so a BarCod column outside this set
            ' needs its own line.
            Me.dcBarCod2 = MyBase.Columns("BarCod2")
            Me.dcBarCod4 = MyBase.Columns("BarCod4")
            Me.dcBarCod5 = MyBase.Columns("BarCod5")
            Me.dcBarCod6 = MyBase.Columns("BarCod6")
            Me.dcBarCod6_2 = MyBase.Columns("BarCod6_2")
            Me.dcBarCod7 = MyBase.Columns("BarCod7")
            Me.dcBarCod8 = MyBase.Columns("BarCod8")
            Me.dcBarCod9 = MyBase.Columns("BarCod9")
            ' The Sys_ columns are bound by the same name lookup as the data columns. From the
            ' table's side, this routine treats them no differently.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Storico = MyBase.Columns("Sys_Storico")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            ' The AER_ prefix is part of the schema column names and must be kept in both the
            ' literal and the field name.
            Me.dcAER_DatScaricamento = MyBase.Columns("AER_DatScaricamento")
            Me.dcAER_TotRuoli = MyBase.Columns("AER_TotRuoli")
            ' Last binding in the routine. Adding a column to the table means declaring a matching
            ' dc field and binding it with a line like this one. Otherwise, code that uses that
            ' field reads a column reference InitVars never set.
            Me.dcProRit770 = MyBase.Columns("ProRit770")
        End Sub
        
    End Class
    
End Class

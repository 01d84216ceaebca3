Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_100DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcPeriodo As Global.System.Data.DataColumn
        
        Private dcDataRif As Global.System.Data.DataColumn
        
        Private dcNumVer As Global.System.Data.DataColumn
        
        Private dcNumRate As Global.System.Data.DataColumn
        
        Private dcVersato_Iva As Global.System.Data.DataColumn
        
        Private dcDataRifIva As Global.System.Data.DataColumn
        
        Private dcNumVerIva As Global.System.Data.DataColumn
        
        Private dcNumRateIva As Global.System.Data.DataColumn
        
        Private dcVersato_IvaN As Global.System.Data.DataColumn
        
        Private dcVarIva As Global.System.Data.DataColumn
        
        Private dcTraErrorIVA As Global.System.Data.DataColumn
        
        Private dcDatVarIva As Global.System.Data.DataColumn
        
        Private dcOraVarIva As Global.System.Data.DataColumn
        
        Private dcDataRifUni As Global.System.Data.DataColumn
        
        Private dcNumVerUni As Global.System.Data.DataColumn
        
        Private dcMaggUni As Global.System.Data.DataColumn
        
        Private dcNumRateUni As Global.System.Data.DataColumn
        
        Private dcNumGGUni As Global.System.Data.DataColumn
        
        Private dcFiller01 As Global.System.Data.DataColumn
        
        Private dcDataRifUniN As Global.System.Data.DataColumn
        
        Private dcNumVerUniN As Global.System.Data.DataColumn
        
        Private dcMaggUniN As Global.System.Data.DataColumn
        
        Private dcNumRateUniN As Global.System.Data.DataColumn
        
        Private dcNumGGUniN As Global.System.Data.DataColumn
        
        Private dcFiller02 As Global.System.Data.DataColumn
        
        Private dcVarUni As Global.System.Data.DataColumn
        
        Private dcTraErr760_I As Global.System.Data.DataColumn
        
        Private dcDatVarSalUni As Global.System.Data.DataColumn
        
        Private dcOraVarSalUni As Global.System.Data.DataColumn
        
        Private dcDataRifAc2 As Global.System.Data.DataColumn
        
        Private dcNumVerAc2 As Global.System.Data.DataColumn
        
        Private dcNumRateUni_IIAcc As Global.System.Data.DataColumn
        
        Private dcNumGGUni_IIAcc As Global.System.Data.DataColumn
        
        Private dcDataAc2N As Global.System.Data.DataColumn
        
        Private dcNumAc2N As Global.System.Data.DataColumn
        
        Private dcNumRateUniN_IIAcc As Global.System.Data.DataColumn
        
        Private dcNumGGUniN_IIAcc As Global.System.Data.DataColumn
        
        Private dcVarAcc As Global.System.Data.DataColumn
        
        Private dcTraErr760_II As Global.System.Data.DataColumn
        
        Private dcDatVarAccUni As Global.System.Data.DataColumn
        
        Private dcOraVarAccUni As Global.System.Data.DataColumn
        
        Private dcDataRifCre As Global.System.Data.DataColumn
        
        Private dcDataRifDCam As Global.System.Data.DataColumn
        
        Private dcNumVerDCam As Global.System.Data.DataColumn
        
        Private dcMaggDCam As Global.System.Data.DataColumn
        
        Private dcDataRifDCamN As Global.System.Data.DataColumn
        
        Private dcNumVerDCamN As Global.System.Data.DataColumn
        
        Private dcMaggDCamN As Global.System.Data.DataColumn
        
        Private dcVarDCam As Global.System.Data.DataColumn
        
        Private dcTraErrorDCam As Global.System.Data.DataColumn
        
        Private dcDatVarDCam As Global.System.Data.DataColumn
        
        Private dcOraVarDCam As Global.System.Data.DataColumn
        
        Private dcDataRifIvaPar As Global.System.Data.DataColumn
        
        Private dcNumVerIvaPar As Global.System.Data.DataColumn
        
        Private dcDataRifIvaParN As Global.System.Data.DataColumn
        
        Private dcNumVerIvaParN As Global.System.Data.DataColumn
        
        Private dcVarIvaPar As Global.System.Data.DataColumn
        
        Private dcTraErrorIvaPar As Global.System.Data.DataColumn
        
        Private dcDatVarIvaPar As Global.System.Data.DataColumn
        
        Private dcOraVarIvaPar As Global.System.Data.DataColumn
        
        Private dcDataRifIrap1 As Global.System.Data.DataColumn
        
        Private dcNumVerIrap1 As Global.System.Data.DataColumn
        
        Private dcMaggIrap1 As Global.System.Data.DataColumn
        
        Private dcNumRateIrap1 As Global.System.Data.DataColumn
        
        Private dcNumGGIrap1 As Global.System.Data.DataColumn
        
        Private dcDataRifIrap1N As Global.System.Data.DataColumn
        
        Private dcNumVerIrap1N As Global.System.Data.DataColumn
        
        Private dcMaggIrap1N As Global.System.Data.DataColumn
        
        Private dcNumRateIrap1N As Global.System.Data.DataColumn
        
        Private dcNumGGIrap1N As Global.System.Data.DataColumn
        
        Private dcVarIrap1 As Global.System.Data.DataColumn
        
        Private dcTraErrorIrap1 As Global.System.Data.DataColumn
        
        Private dcDatVarIrap1 As Global.System.Data.DataColumn
        
        Private dcOraVarIrap1 As Global.System.Data.DataColumn
        
        Private dcDataRifIrap2 As Global.System.Data.DataColumn
        
        Private dcNumVerIrap2 As Global.System.Data.DataColumn
        
        Private dcNumRateIrap2 As Global.System.Data.DataColumn
        
        Private dcNumGGIrap2 As Global.System.Data.DataColumn
        
        Private dcDataRifIrap2N As Global.System.Data.DataColumn
        
        Private dcNumVerIrap2N As Global.System.Data.DataColumn
        
        Private dcNumRateIrap2N As Global.System.Data.DataColumn
        
        Private dcNumGGIrap2N As Global.System.Data.DataColumn
        
        Private dcVarIrap2 As Global.System.Data.DataColumn
        
        Private dcTraErrorIrap2 As Global.System.Data.DataColumn
        
        Private dcDatVarIrap2 As Global.System.Data.DataColumn
        
        Private dcOraVarIrap2 As Global.System.Data.DataColumn
        
        Private dcDataRifIrapCre As Global.System.Data.DataColumn
        
        Private dcDataRifIVS1 As Global.System.Data.DataColumn
        
        Private dcNumVerIVS1 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS1N As Global.System.Data.DataColumn
        
        Private dcNumVerIVS1N As Global.System.Data.DataColumn
        
        Private dcVarIVS1 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS2 As Global.System.Data.DataColumn
        
        Private dcNumVerIVS2 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS2N As Global.System.Data.DataColumn
        
        Private dcNumVerIVS2N As Global.System.Data.DataColumn
        
        Private dcVarIVS2 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS3 As Global.System.Data.DataColumn
        
        Private dcNumVerIVS3 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS3N As Global.System.Data.DataColumn
        
        Private dcNumVerIVS3N As Global.System.Data.DataColumn
        
        Private dcVarIVS3 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS4 As Global.System.Data.DataColumn
        
        Private dcNumVerIVS4 As Global.System.Data.DataColumn
        
        Private dcDataRifIVS4N As Global.System.Data.DataColumn
        
        Private dcNumVerIVS4N As Global.System.Data.DataColumn
        
        Private dcVarIVS4 As Global.System.Data.DataColumn
        
        Private dcTraErrorIVS1 As Global.System.Data.DataColumn
        
        Private dcDatVarIVS As Global.System.Data.DataColumn
        
        Private dcOraVarIVS As Global.System.Data.DataColumn
        
        Private dcDatAccRifIci9 As Global.System.Data.DataColumn
        
        Private dcNumAccVerIci9 As Global.System.Data.DataColumn
        
        Private dcDatAccRifIciN9 As Global.System.Data.DataColumn
        
        Private dcNumAccVerIciN9 As Global.System.Data.DataColumn
        
        Private dcVarAccIci9 As Global.System.Data.DataColumn
        
        Private dcTraAErrorICI9 As Global.System.Data.DataColumn
        
        Private dcDatVarAccIci9 As Global.System.Data.DataColumn
        
        Private dcOraVarAccIci9 As Global.System.Data.DataColumn
        
        Private dcDatSalRifIci9 As Global.System.Data.DataColumn
        
        Private dcNumSalVerIci9 As Global.System.Data.DataColumn
        
        Private dcDatSalRifIciN9 As Global.System.Data.DataColumn
        
        Private dcNumSalVerIciN9 As Global.System.Data.DataColumn
        
        Private dcVarSalIci9 As Global.System.Data.DataColumn
        
        Private dcTraSErrorICI9 As Global.System.Data.DataColumn
        
        Private dcDatVarSalIci9 As Global.System.Data.DataColumn
        
        Private dcOraVarSalIci9 As Global.System.Data.DataColumn
        
        Private dcMetodoPer As Global.System.Data.DataColumn
        
        Private dcAttStudi As Global.System.Data.DataColumn
        
        Private dcTraErrorIVS2 As Global.System.Data.DataColumn
        
        Private dcDatVarIVS2 As Global.System.Data.DataColumn
        
        Private dcOraVarIVS2 As Global.System.Data.DataColumn
        
        Private dcTraErrorIVS3 As Global.System.Data.DataColumn
        
        Private dcDatVarIVS3 As Global.System.Data.DataColumn
        
        Private dcOraVarIVS3 As Global.System.Data.DataColumn
        
        Private dcTraErrorIVS4 As Global.System.Data.DataColumn
        
        Private dcDatVarIVS4 As Global.System.Data.DataColumn
        
        Private dcOraVarIVS4 As Global.System.Data.DataColumn
        
        Private dcVersamIVA As Global.System.Data.DataColumn
        
        Private dcTraErrorIva10 As Global.System.Data.DataColumn
        
        Private dcTraErrorIva15 As Global.System.Data.DataColumn
        
        Private dcDatVarIIRIci As Global.System.Data.DataColumn
        
        Private dcOraVarIIRIci As Global.System.Data.DataColumn
        
        Private dcTraIIRErrorICI As Global.System.Data.DataColumn
        
        Private dcDatIIRRifIci As Global.System.Data.DataColumn
        
        Private dcNumIIRVerIci As Global.System.Data.DataColumn
        
        Private dcDatIIRRifIciN As Global.System.Data.DataColumn
        
        Private dcNumIIRVerIciN As Global.System.Data.DataColumn
        
        Private dcVarIIRIci As Global.System.Data.DataColumn
        
        Private dcTraErr_Cre As Global.System.Data.DataColumn
        
        Private dcTraErr_CreAlt As Global.System.Data.DataColumn
        
        Private dcTraErr_CreIrap As Global.System.Data.DataColumn
        
        Private dcDatVarAcc1TASI As Global.System.Data.DataColumn
        
        Private dcOraVarAcc1TASI As Global.System.Data.DataColumn
        
        Private dcTraAError1TASI As Global.System.Data.DataColumn
        
        Private dcDatAccRif1TASI As Global.System.Data.DataColumn
        
        Private dcNumAccVer1TASI As Global.System.Data.DataColumn
        
        Private dcDatAccRif1TASIN As Global.System.Data.DataColumn
        
        Private dcNumAccVer1TASIN As Global.System.Data.DataColumn
        
        Private dcVarAccTASI1 As Global.System.Data.DataColumn
        
        Private dcDatVarAcc2TASI As Global.System.Data.DataColumn
        
        Private dcOraVarAcc2TASI As Global.System.Data.DataColumn
        
        Private dcTraAError2TASI As Global.System.Data.DataColumn
        
        Private dcDatAccRif2TASI As Global.System.Data.DataColumn
        
        Private dcNumAccVer2TASI As Global.System.Data.DataColumn
        
        Private dcDatAccRif2TASIN As Global.System.Data.DataColumn
        
        Private dcNumAccVer2TASIN As Global.System.Data.DataColumn
        
        Private dcVarAccTASI2 As Global.System.Data.DataColumn
        
        Private dcDatVarSalTASI As Global.System.Data.DataColumn
        
        Private dcOraVarSalTASI As Global.System.Data.DataColumn
        
        Private dcTraSErrorTASI As Global.System.Data.DataColumn
        
        Private dcDatSalRifTASI As Global.System.Data.DataColumn
        
        Private dcNumSalVerTASI As Global.System.Data.DataColumn
        
        Private dcDatSalRifTASIN As Global.System.Data.DataColumn
        
        Private dcNumSalVerTASIN As Global.System.Data.DataColumn
        
        Private dcVarSalTASI As Global.System.Data.DataColumn
        
        Private dcDataAppBilGiugno As Global.System.Data.DataColumn
        
        Private dcTipoVersRateCalc As Global.System.Data.DataColumn
        
        Private dcTipoVersRate As Global.System.Data.DataColumn
        
        Private dcProVecchia As Global.System.Data.DataColumn
        
        Private dcProSettembre As Global.System.Data.DataColumn
        
        Private dcCalcolaProroga As Global.System.Data.DataColumn
        
        Private dcPrDataRifUni As Global.System.Data.DataColumn
        
        Private dcPrNumVerUni As Global.System.Data.DataColumn
        
        Private dcPrMaggUni As Global.System.Data.DataColumn
        
        Private dcPrNumRateUni As Global.System.Data.DataColumn
        
        Private dcPrNumGGUni As Global.System.Data.DataColumn
        
        Private dcPrDataRifDCam As Global.System.Data.DataColumn
        
        Private dcPrNumVerDCam As Global.System.Data.DataColumn
        
        Private dcPrMaggDCam As Global.System.Data.DataColumn
        
        Private dcPrDataRifIrap1 As Global.System.Data.DataColumn
        
        Private dcPrNumVerIrap1 As Global.System.Data.DataColumn
        
        Private dcPrMaggIrap1 As Global.System.Data.DataColumn
        
        Private dcPrNumRateIrap1 As Global.System.Data.DataColumn
        
        Private dcPrNumGGIrap1 As Global.System.Data.DataColumn
        
        Private dcSbloccaProroga As Global.System.Data.DataColumn
        
        Private dcCreIva As Global.System.Data.DataColumn
        
        Private dcFiller03 As Global.System.Data.DataColumn
        
        Private dcEsoneroVisto As Global.System.Data.DataColumn
        
        Private dcCovidISA As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Storico As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Private dcDecretoAlluvione As Global.System.Data.DataColumn
        
        Private dcRinvio2Acc As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcPeriodo = MyBase.Columns("Periodo")
            Me.dcDataRif = MyBase.Columns("DataRif")
            Me.dcNumVer = MyBase.Columns("NumVer")
            Me.dcNumRate = MyBase.Columns("NumRate")
            Me.dcVersato_Iva = MyBase.Columns("Versato_Iva")
            Me.dcDataRifIva = MyBase.Columns("DataRifIva")
            Me.dcNumVerIva = MyBase.Columns("NumVerIva")
            Me.dcNumRateIva = MyBase.Columns("NumRateIva")
            Me.dcVersato_IvaN = MyBase.Columns("Versato_IvaN")
            Me.dcVarIva = MyBase.Columns("VarIva")
            Me.dcTraErrorIVA = MyBase.Columns("TraErrorIVA")
            Me.dcDatVarIva = MyBase.Columns("DatVarIva")
            Me.dcOraVarIva = MyBase.Columns("OraVarIva")
            Me.dcDataRifUni = MyBase.Columns("DataRifUni")
            Me.dcNumVerUni = MyBase.Columns("NumVerUni")
            Me.dcMaggUni = MyBase.Columns("MaggUni")
            Me.dcNumRateUni = MyBase.Columns("NumRateUni")
            Me.dcNumGGUni = MyBase.Columns("NumGGUni")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcDataRifUniN = MyBase.Columns("DataRifUniN")
            Me.dcNumVerUniN = MyBase.Columns("NumVerUniN")
            Me.dcMaggUniN = MyBase.Columns("MaggUniN")
            Me.dcNumRateUniN = MyBase.Columns("NumRateUniN")
            Me.dcNumGGUniN = MyBase.Columns("NumGGUniN")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcVarUni = MyBase.Columns("VarUni")
            Me.dcTraErr760_I = MyBase.Columns("TraErr760_I")
            Me.dcDatVarSalUni = MyBase.Columns("DatVarSalUni")
            Me.dcOraVarSalUni = MyBase.Columns("OraVarSalUni")
            Me.dcDataRifAc2 = MyBase.Columns("DataRifAc2")
            Me.dcNumVerAc2 = MyBase.Columns("NumVerAc2")
            Me.dcNumRateUni_IIAcc = MyBase.Columns("NumRateUni_IIAcc")
            Me.dcNumGGUni_IIAcc = MyBase.Columns("NumGGUni_IIAcc")
            Me.dcDataAc2N = MyBase.Columns("DataAc2N")
            Me.dcNumAc2N = MyBase.Columns("NumAc2N")
            Me.dcNumRateUniN_IIAcc = MyBase.Columns("NumRateUniN_IIAcc")
            Me.dcNumGGUniN_IIAcc = MyBase.Columns("NumGGUniN_IIAcc")
            Me.dcVarAcc = MyBase.Columns("VarAcc")
            Me.dcTraErr760_II = MyBase.Columns("TraErr760_II")
            Me.dcDatVarAccUni = MyBase.Columns("DatVarAccUni")
            Me.dcOraVarAccUni = MyBase.Columns("OraVarAccUni")
            Me.dcDataRifCre = MyBase.Columns("DataRifCre")
            Me.dcDataRifDCam = MyBase.Columns("DataRifDCam")
            Me.dcNumVerDCam = MyBase.Columns("NumVerDCam")
            Me.dcMaggDCam = MyBase.Columns("MaggDCam")
            Me.dcDataRifDCamN = MyBase.Columns("DataRifDCamN")
            Me.dcNumVerDCamN = MyBase.Columns("NumVerDCamN")
            Me.dcMaggDCamN = MyBase.Columns("MaggDCamN")
            Me.dcVarDCam = MyBase.Columns("VarDCam")
            Me.dcTraErrorDCam = MyBase.Columns("TraErrorDCam")
            Me.dcDatVarDCam = MyBase.Columns("DatVarDCam")
            Me.dcOraVarDCam = MyBase.Columns("OraVarDCam")
            Me.dcDataRifIvaPar = MyBase.Columns("DataRifIvaPar")
            Me.dcNumVerIvaPar = MyBase.Columns("NumVerIvaPar")
            Me.dcDataRifIvaParN = MyBase.Columns("DataRifIvaParN")
            Me.dcNumVerIvaParN = MyBase.Columns("NumVerIvaParN")
            Me.dcVarIvaPar = MyBase.Columns("VarIvaPar")
            Me.dcTraErrorIvaPar = MyBase.Columns("TraErrorIvaPar")
            Me.dcDatVarIvaPar = MyBase.Columns("DatVarIvaPar")
            Me.dcOraVarIvaPar = MyBase.Columns("OraVarIvaPar")
            Me.dcDataRifIrap1 = MyBase.Columns("DataRifIrap1")
            Me.dcNumVerIrap1 = MyBase.Columns("NumVerIrap1")
            Me.dcMaggIrap1 = MyBase.Columns("MaggIrap1")
            Me.dcNumRateIrap1 = MyBase.Columns("NumRateIrap1")
            Me.dcNumGGIrap1 = MyBase.Columns("NumGGIrap1")
            Me.dcDataRifIrap1N = MyBase.Columns("DataRifIrap1N")
            Me.dcNumVerIrap1N = MyBase.Columns("NumVerIrap1N")
            Me.dcMaggIrap1N = MyBase.Columns("MaggIrap1N")
            Me.dcNumRateIrap1N = MyBase.Columns("NumRateIrap1N")
            Me.dcNumGGIrap1N = MyBase.Columns("NumGGIrap1N")
            Me.dcVarIrap1 = MyBase.Columns("VarIrap1")
            Me.dcTraErrorIrap1 = MyBase.Columns("TraErrorIrap1")
            Me.dcDatVarIrap1 = MyBase.Columns("DatVarIrap1")
            Me.dcOraVarIrap1 = MyBase.Columns("OraVarIrap1")
            Me.dcDataRifIrap2 = MyBase.Columns("DataRifIrap2")
            Me.dcNumVerIrap2 = MyBase.Columns("NumVerIrap2")
            Me.dcNumRateIrap2 = MyBase.Columns("NumRateIrap2")
            Me.dcNumGGIrap2 = MyBase.Columns("NumGGIrap2")
            Me.dcDataRifIrap2N = MyBase.Columns("DataRifIrap2N")
            Me.dcNumVerIrap2N = MyBase.Columns("NumVerIrap2N")
            Me.dcNumRateIrap2N = MyBase.Columns("NumRateIrap2N")
            Me.dcNumGGIrap2N = MyBase.Columns("NumGGIrap2N")
            Me.dcVarIrap2 = MyBase.Columns("VarIrap2")
            Me.dcTraErrorIrap2 = MyBase.Columns("TraErrorIrap2")
            Me.dcDatVarIrap2 = MyBase.Columns("DatVarIrap2")
            Me.dcOraVarIrap2 = MyBase.Columns("OraVarIrap2")
            Me.dcDataRifIrapCre = MyBase.Columns("DataRifIrapCre")
            Me.dcDataRifIVS1 = MyBase.Columns("DataRifIVS1")
            Me.dcNumVerIVS1 = MyBase.Columns("NumVerIVS1")
            Me.dcDataRifIVS1N = MyBase.Columns("DataRifIVS1N")
            Me.dcNumVerIVS1N = MyBase.Columns("NumVerIVS1N")
            Me.dcVarIVS1 = MyBase.Columns("VarIVS1")
            Me.dcDataRifIVS2 = MyBase.Columns("DataRifIVS2")
            Me.dcNumVerIVS2 = MyBase.Columns("NumVerIVS2")
            Me.dcDataRifIVS2N = MyBase.Columns("DataRifIVS2N")
            Me.dcNumVerIVS2N = MyBase.Columns("NumVerIVS2N")
            Me.dcVarIVS2 = MyBase.Columns("VarIVS2")
            Me.dcDataRifIVS3 = MyBase.Columns("DataRifIVS3")
            Me.dcNumVerIVS3 = MyBase.Columns("NumVerIVS3")
            Me.dcDataRifIVS3N = MyBase.Columns("DataRifIVS3N")
            Me.dcNumVerIVS3N = MyBase.Columns("NumVerIVS3N")
            Me.dcVarIVS3 = MyBase.Columns("VarIVS3")
            Me.dcDataRifIVS4 = MyBase.Columns("DataRifIVS4")
            Me.dcNumVerIVS4 = MyBase.Columns("NumVerIVS4")
            Me.dcDataRifIVS4N = MyBase.Columns("DataRifIVS4N")
            Me.dcNumVerIVS4N = MyBase.Columns("NumVerIVS4N")
            Me.dcVarIVS4 = MyBase.Columns("VarIVS4")
            Me.dcTraErrorIVS1 = MyBase.Columns("TraErrorIVS1")
            Me.dcDatVarIVS = MyBase.Columns("DatVarIVS")
            Me.dcOraVarIVS = MyBase.Columns("OraVarIVS")
            Me.dcDatAccRifIci9 = MyBase.Columns("DatAccRifIci9")
            Me.dcNumAccVerIci9 = MyBase.Columns("NumAccVerIci9")
            Me.dcDatAccRifIciN9 = MyBase.Columns("DatAccRifIciN9")
            Me.dcNumAccVerIciN9 = MyBase.Columns("NumAccVerIciN9")
            Me.dcVarAccIci9 = MyBase.Columns("VarAccIci9")
            Me.dcTraAErrorICI9 = MyBase.Columns("TraAErrorICI9")
            Me.dcDatVarAccIci9 = MyBase.Columns("DatVarAccIci9")
            Me.dcOraVarAccIci9 = MyBase.Columns("OraVarAccIci9")
            Me.dcDatSalRifIci9 = MyBase.Columns("DatSalRifIci9")
            Me.dcNumSalVerIci9 = MyBase.Columns("NumSalVerIci9")
            Me.dcDatSalRifIciN9 = MyBase.Columns("DatSalRifIciN9")
            Me.dcNumSalVerIciN9 = MyBase.Columns("NumSalVerIciN9")
            Me.dcVarSalIci9 = MyBase.Columns("VarSalIci9")
            Me.dcTraSErrorICI9 = MyBase.Columns("TraSErrorICI9")
            Me.dcDatVarSalIci9 = MyBase.Columns("DatVarSalIci9")
            Me.dcOraVarSalIci9 = MyBase.Columns("OraVarSalIci9")
            Me.dcMetodoPer = MyBase.Columns("MetodoPer")
            Me.dcAttStudi = MyBase.Columns("AttStudi")
            Me.dcTraErrorIVS2 = MyBase.Columns("TraErrorIVS2")
            Me.dcDatVarIVS2 = MyBase.Columns("DatVarIVS2")
            Me.dcOraVarIVS2 = MyBase.Columns("OraVarIVS2")
            Me.dcTraErrorIVS3 = MyBase.Columns("TraErrorIVS3")
            Me.dcDatVarIVS3 = MyBase.Columns("DatVarIVS3")
            Me.dcOraVarIVS3 = MyBase.Columns("OraVarIVS3")
            Me.dcTraErrorIVS4 = MyBase.Columns("TraErrorIVS4")
            Me.dcDatVarIVS4 = MyBase.Columns("DatVarIVS4")
            Me.dcOraVarIVS4 = MyBase.Columns("OraVarIVS4")
            Me.dcVersamIVA = MyBase.Columns("VersamIVA")
            Me.dcTraErrorIva10 = MyBase.Columns("TraErrorIva10")
            Me.dcTraErrorIva15 = MyBase.Columns("TraErrorIva15")
            Me.dcDatVarIIRIci = MyBase.Columns("DatVarIIRIci")
            Me.dcOraVarIIRIci = MyBase.Columns("OraVarIIRIci")
            Me.dcTraIIRErrorICI = MyBase.Columns("TraIIRErrorICI")
            Me.dcDatIIRRifIci = MyBase.Columns("DatIIRRifIci")
            Me.dcNumIIRVerIci = MyBase.Columns("NumIIRVerIci")
            Me.dcDatIIRRifIciN = MyBase.Columns("DatIIRRifIciN")
            Me.dcNumIIRVerIciN = MyBase.Columns("NumIIRVerIciN")
            Me.dcVarIIRIci = MyBase.Columns("VarIIRIci")
            Me.dcTraErr_Cre = MyBase.Columns("TraErr_Cre")
            Me.dcTraErr_CreAlt = MyBase.Columns("TraErr_CreAlt")
            Me.dcTraErr_CreIrap = MyBase.Columns("TraErr_CreIrap")
            Me.dcDatVarAcc1TASI = MyBase.Columns("DatVarAcc1TASI")
            Me.dcOraVarAcc1TASI = MyBase.Columns("OraVarAcc1TASI")
            Me.dcTraAError1TASI = MyBase.Columns("TraAError1TASI")
            Me.dcDatAccRif1TASI = MyBase.Columns("DatAccRif1TASI")
            Me.dcNumAccVer1TASI = MyBase.Columns("NumAccVer1TASI")
            Me.dcDatAccRif1TASIN = MyBase.Columns("DatAccRif1TASIN")
            Me.dcNumAccVer1TASIN = MyBase.Columns("NumAccVer1TASIN")
            Me.dcVarAccTASI1 = MyBase.Columns("VarAccTASI1")
            Me.dcDatVarAcc2TASI = MyBase.Columns("DatVarAcc2TASI")
            Me.dcOraVarAcc2TASI = MyBase.Columns("OraVarAcc2TASI")
            Me.dcTraAError2TASI = MyBase.Columns("TraAError2TASI")
            Me.dcDatAccRif2TASI = MyBase.Columns("DatAccRif2TASI")
            Me.dcNumAccVer2TASI = MyBase.Columns("NumAccVer2TASI")
            Me.dcDatAccRif2TASIN = MyBase.Columns("DatAccRif2TASIN")
            Me.dcNumAccVer2TASIN = MyBase.Columns("NumAccVer2TASIN")
            Me.dcVarAccTASI2 = MyBase.Columns("VarAccTASI2")
            Me.dcDatVarSalTASI = MyBase.Columns("DatVarSalTASI")
            Me.dcOraVarSalTASI = MyBase.Columns("OraVarSalTASI")
            Me.dcTraSErrorTASI = MyBase.Columns("TraSErrorTASI")
            Me.dcDatSalRifTASI = MyBase.Columns("DatSalRifTASI")
            Me.dcNumSalVerTASI = MyBase.Columns("NumSalVerTASI")
            Me.dcDatSalRifTASIN = MyBase.Columns("DatSalRifTASIN")
            Me.dcNumSalVerTASIN = MyBase.Columns("NumSalVerTASIN")
            Me.dcVarSalTASI = MyBase.Columns("VarSalTASI")
            Me.dcDataAppBilGiugno = MyBase.Columns("DataAppBilGiugno")
            Me.dcTipoVersRateCalc = MyBase.Columns("TipoVersRateCalc")
            Me.dcTipoVersRate = MyBase.Columns("TipoVersRate")
            Me.dcProVecchia = MyBase.Columns("ProVecchia")
            Me.dcProSettembre = MyBase.Columns("ProSettembre")
            Me.dcCalcolaProroga = MyBase.Columns("CalcolaProroga")
            Me.dcPrDataRifUni = MyBase.Columns("PrDataRifUni")
            Me.dcPrNumVerUni = MyBase.Columns("PrNumVerUni")
            Me.dcPrMaggUni = MyBase.Columns("PrMaggUni")
            Me.dcPrNumRateUni = MyBase.Columns("PrNumRateUni")
            Me.dcPrNumGGUni = MyBase.Columns("PrNumGGUni")
            Me.dcPrDataRifDCam = MyBase.Columns("PrDataRifDCam")
            Me.dcPrNumVerDCam = MyBase.Columns("PrNumVerDCam")
            Me.dcPrMaggDCam = MyBase.Columns("PrMaggDCam")
            Me.dcPrDataRifIrap1 = MyBase.Columns("PrDataRifIrap1")
            Me.dcPrNumVerIrap1 = MyBase.Columns("PrNumVerIrap1")
            Me.dcPrMaggIrap1 = MyBase.Columns("PrMaggIrap1")
            Me.dcPrNumRateIrap1 = MyBase.Columns("PrNumRateIrap1")
            Me.dcPrNumGGIrap1 = MyBase.Columns("PrNumGGIrap1")
            Me.dcSbloccaProroga = MyBase.Columns("SbloccaProroga")
            Me.dcCreIva = MyBase.Columns("CreIva")
            Me.dcFiller03 = MyBase.Columns("Filler03")
            Me.dcEsoneroVisto = MyBase.Columns("EsoneroVisto")
            Me.dcCovidISA = MyBase.Columns("CovidISA")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Storico = MyBase.Columns("Sys_Storico")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            Me.dcDecretoAlluvione = MyBase.Columns("DecretoAlluvione")
            Me.dcRinvio2Acc = MyBase.Columns("Rinvio2Acc")
        End Sub
        
    End Class
    
End Class

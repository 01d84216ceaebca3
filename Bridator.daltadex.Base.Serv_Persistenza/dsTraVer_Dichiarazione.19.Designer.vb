Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_100DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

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

        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodo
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

        Public ReadOnly Property NumRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRate
            End Get
        End Property

        Public ReadOnly Property Versato_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVersato_Iva
            End Get
        End Property

        Public ReadOnly Property DataRifIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIva
            End Get
        End Property

        Public ReadOnly Property NumVerIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIva
            End Get
        End Property

        Public ReadOnly Property NumRateIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateIva
            End Get
        End Property

        Public ReadOnly Property Versato_IvaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVersato_IvaN
            End Get
        End Property

        Public ReadOnly Property VarIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIva
            End Get
        End Property

        Public ReadOnly Property TraErrorIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVA
            End Get
        End Property

        Public ReadOnly Property DatVarIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIva
            End Get
        End Property

        Public ReadOnly Property OraVarIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIva
            End Get
        End Property

        Public ReadOnly Property DataRifUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifUni
            End Get
        End Property

        Public ReadOnly Property NumVerUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerUni
            End Get
        End Property

        Public ReadOnly Property MaggUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggUni
            End Get
        End Property

        Public ReadOnly Property NumRateUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateUni
            End Get
        End Property

        Public ReadOnly Property NumGGUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGUni
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property

        Public ReadOnly Property DataRifUniNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifUniN
            End Get
        End Property

        Public ReadOnly Property NumVerUniNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerUniN
            End Get
        End Property

        Public ReadOnly Property MaggUniNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggUniN
            End Get
        End Property

        Public ReadOnly Property NumRateUniNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateUniN
            End Get
        End Property

        Public ReadOnly Property NumGGUniNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGUniN
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property

        Public ReadOnly Property VarUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarUni
            End Get
        End Property

        Public ReadOnly Property TraErr760_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErr760_I
            End Get
        End Property

        Public ReadOnly Property DatVarSalUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarSalUni
            End Get
        End Property

        Public ReadOnly Property OraVarSalUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarSalUni
            End Get
        End Property

        Public ReadOnly Property DataRifAc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifAc2
            End Get
        End Property

        Public ReadOnly Property NumVerAc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerAc2
            End Get
        End Property

        Public ReadOnly Property NumRateUni_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateUni_IIAcc
            End Get
        End Property

        Public ReadOnly Property NumGGUni_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGUni_IIAcc
            End Get
        End Property

        Public ReadOnly Property DataAc2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataAc2N
            End Get
        End Property

        Public ReadOnly Property NumAc2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAc2N
            End Get
        End Property

        Public ReadOnly Property NumRateUniN_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateUniN_IIAcc
            End Get
        End Property

        Public ReadOnly Property NumGGUniN_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGUniN_IIAcc
            End Get
        End Property

        Public ReadOnly Property VarAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAcc
            End Get
        End Property

        Public ReadOnly Property TraErr760_IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErr760_II
            End Get
        End Property

        Public ReadOnly Property DatVarAccUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAccUni
            End Get
        End Property

        Public ReadOnly Property OraVarAccUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAccUni
            End Get
        End Property

        Public ReadOnly Property DataRifCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifCre
            End Get
        End Property

        Public ReadOnly Property DataRifDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifDCam
            End Get
        End Property

        Public ReadOnly Property NumVerDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerDCam
            End Get
        End Property

        Public ReadOnly Property MaggDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggDCam
            End Get
        End Property

        Public ReadOnly Property DataRifDCamNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifDCamN
            End Get
        End Property

        Public ReadOnly Property NumVerDCamNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerDCamN
            End Get
        End Property

        Public ReadOnly Property MaggDCamNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggDCamN
            End Get
        End Property

        Public ReadOnly Property VarDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDCam
            End Get
        End Property

        Public ReadOnly Property TraErrorDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorDCam
            End Get
        End Property

        Public ReadOnly Property DatVarDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarDCam
            End Get
        End Property

        Public ReadOnly Property OraVarDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarDCam
            End Get
        End Property

        Public ReadOnly Property DataRifIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIvaPar
            End Get
        End Property

        Public ReadOnly Property NumVerIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIvaPar
            End Get
        End Property

        Public ReadOnly Property DataRifIvaParNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIvaParN
            End Get
        End Property

        Public ReadOnly Property NumVerIvaParNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIvaParN
            End Get
        End Property

        Public ReadOnly Property VarIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIvaPar
            End Get
        End Property

        Public ReadOnly Property TraErrorIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIvaPar
            End Get
        End Property

        Public ReadOnly Property DatVarIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIvaPar
            End Get
        End Property

        Public ReadOnly Property OraVarIvaParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIvaPar
            End Get
        End Property

        Public ReadOnly Property DataRifIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIrap1
            End Get
        End Property

        Public ReadOnly Property NumVerIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIrap1
            End Get
        End Property

        Public ReadOnly Property MaggIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggIrap1
            End Get
        End Property

        Public ReadOnly Property NumRateIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateIrap1
            End Get
        End Property

        Public ReadOnly Property NumGGIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIrap1
            End Get
        End Property

        Public ReadOnly Property DataRifIrap1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIrap1N
            End Get
        End Property

        Public ReadOnly Property NumVerIrap1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIrap1N
            End Get
        End Property

        Public ReadOnly Property MaggIrap1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggIrap1N
            End Get
        End Property

        Public ReadOnly Property NumRateIrap1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateIrap1N
            End Get
        End Property

        Public ReadOnly Property NumGGIrap1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIrap1N
            End Get
        End Property

        Public ReadOnly Property VarIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIrap1
            End Get
        End Property

        Public ReadOnly Property TraErrorIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIrap1
            End Get
        End Property

        Public ReadOnly Property DatVarIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIrap1
            End Get
        End Property

        Public ReadOnly Property OraVarIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIrap1
            End Get
        End Property

        Public ReadOnly Property DataRifIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIrap2
            End Get
        End Property

        Public ReadOnly Property NumVerIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIrap2
            End Get
        End Property

        Public ReadOnly Property NumRateIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateIrap2
            End Get
        End Property

        Public ReadOnly Property NumGGIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIrap2
            End Get
        End Property

        Public ReadOnly Property DataRifIrap2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIrap2N
            End Get
        End Property

        Public ReadOnly Property NumVerIrap2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIrap2N
            End Get
        End Property

        Public ReadOnly Property NumRateIrap2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRateIrap2N
            End Get
        End Property

        Public ReadOnly Property NumGGIrap2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIrap2N
            End Get
        End Property

        Public ReadOnly Property VarIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIrap2
            End Get
        End Property

        Public ReadOnly Property TraErrorIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIrap2
            End Get
        End Property

        Public ReadOnly Property DatVarIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIrap2
            End Get
        End Property

        Public ReadOnly Property OraVarIrap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIrap2
            End Get
        End Property

        Public ReadOnly Property DataRifIrapCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIrapCre
            End Get
        End Property

        Public ReadOnly Property DataRifIVS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS1
            End Get
        End Property

        Public ReadOnly Property NumVerIVS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS1
            End Get
        End Property

        Public ReadOnly Property DataRifIVS1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS1N
            End Get
        End Property

        Public ReadOnly Property NumVerIVS1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS1N
            End Get
        End Property

        Public ReadOnly Property VarIVS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIVS1
            End Get
        End Property

        Public ReadOnly Property DataRifIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS2
            End Get
        End Property

        Public ReadOnly Property NumVerIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS2
            End Get
        End Property

        Public ReadOnly Property DataRifIVS2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS2N
            End Get
        End Property

        Public ReadOnly Property NumVerIVS2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS2N
            End Get
        End Property

        Public ReadOnly Property VarIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIVS2
            End Get
        End Property

        Public ReadOnly Property DataRifIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS3
            End Get
        End Property

        Public ReadOnly Property NumVerIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS3
            End Get
        End Property

        Public ReadOnly Property DataRifIVS3NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS3N
            End Get
        End Property

        Public ReadOnly Property NumVerIVS3NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS3N
            End Get
        End Property

        Public ReadOnly Property VarIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIVS3
            End Get
        End Property

        Public ReadOnly Property DataRifIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS4
            End Get
        End Property

        Public ReadOnly Property NumVerIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS4
            End Get
        End Property

        Public ReadOnly Property DataRifIVS4NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS4N
            End Get
        End Property

        Public ReadOnly Property NumVerIVS4NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS4N
            End Get
        End Property

        Public ReadOnly Property VarIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIVS4
            End Get
        End Property

        Public ReadOnly Property TraErrorIVS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS1
            End Get
        End Property

        Public ReadOnly Property DatVarIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIVS
            End Get
        End Property

        Public ReadOnly Property OraVarIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIVS
            End Get
        End Property

        Public ReadOnly Property DatAccRifIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRifIci9
            End Get
        End Property

        Public ReadOnly Property NumAccVerIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVerIci9
            End Get
        End Property

        Public ReadOnly Property DatAccRifIciN9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRifIciN9
            End Get
        End Property

        Public ReadOnly Property NumAccVerIciN9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVerIciN9
            End Get
        End Property

        Public ReadOnly Property VarAccIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAccIci9
            End Get
        End Property

        Public ReadOnly Property TraAErrorICI9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraAErrorICI9
            End Get
        End Property

        Public ReadOnly Property DatVarAccIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAccIci9
            End Get
        End Property

        Public ReadOnly Property OraVarAccIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAccIci9
            End Get
        End Property

        Public ReadOnly Property DatSalRifIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatSalRifIci9
            End Get
        End Property

        Public ReadOnly Property NumSalVerIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSalVerIci9
            End Get
        End Property

        Public ReadOnly Property DatSalRifIciN9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatSalRifIciN9
            End Get
        End Property

        Public ReadOnly Property NumSalVerIciN9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSalVerIciN9
            End Get
        End Property

        Public ReadOnly Property VarSalIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarSalIci9
            End Get
        End Property

        Public ReadOnly Property TraSErrorICI9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraSErrorICI9
            End Get
        End Property

        Public ReadOnly Property DatVarSalIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarSalIci9
            End Get
        End Property

        Public ReadOnly Property OraVarSalIci9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarSalIci9
            End Get
        End Property

        Public ReadOnly Property MetodoPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMetodoPer
            End Get
        End Property

        Public ReadOnly Property AttStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAttStudi
            End Get
        End Property

        Public ReadOnly Property TraErrorIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS2
            End Get
        End Property

        Public ReadOnly Property DatVarIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIVS2
            End Get
        End Property

        Public ReadOnly Property OraVarIVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIVS2
            End Get
        End Property

        Public ReadOnly Property TraErrorIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS3
            End Get
        End Property

        Public ReadOnly Property DatVarIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIVS3
            End Get
        End Property

        Public ReadOnly Property OraVarIVS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIVS3
            End Get
        End Property

        Public ReadOnly Property TraErrorIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS4
            End Get
        End Property

        Public ReadOnly Property DatVarIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIVS4
            End Get
        End Property

        Public ReadOnly Property OraVarIVS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIVS4
            End Get
        End Property

        Public ReadOnly Property VersamIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVersamIVA
            End Get
        End Property

        Public ReadOnly Property TraErrorIva10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIva10
            End Get
        End Property

        Public ReadOnly Property TraErrorIva15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErrorIva15
            End Get
        End Property

        Public ReadOnly Property DatVarIIRIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarIIRIci
            End Get
        End Property

        Public ReadOnly Property OraVarIIRIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarIIRIci
            End Get
        End Property

        Public ReadOnly Property TraIIRErrorICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraIIRErrorICI
            End Get
        End Property

        Public ReadOnly Property DatIIRRifIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIIRRifIci
            End Get
        End Property

        Public ReadOnly Property NumIIRVerIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIIRVerIci
            End Get
        End Property

        Public ReadOnly Property DatIIRRifIciNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIIRRifIciN
            End Get
        End Property

        Public ReadOnly Property NumIIRVerIciNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIIRVerIciN
            End Get
        End Property

        Public ReadOnly Property VarIIRIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarIIRIci
            End Get
        End Property

        Public ReadOnly Property TraErr_CreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErr_Cre
            End Get
        End Property

        Public ReadOnly Property TraErr_CreAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErr_CreAlt
            End Get
        End Property

        Public ReadOnly Property TraErr_CreIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraErr_CreIrap
            End Get
        End Property

        Public ReadOnly Property DatVarAcc1TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAcc1TASI
            End Get
        End Property

        Public ReadOnly Property OraVarAcc1TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAcc1TASI
            End Get
        End Property

        Public ReadOnly Property TraAError1TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraAError1TASI
            End Get
        End Property

        Public ReadOnly Property DatAccRif1TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRif1TASI
            End Get
        End Property

        Public ReadOnly Property NumAccVer1TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVer1TASI
            End Get
        End Property

        Public ReadOnly Property DatAccRif1TASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRif1TASIN
            End Get
        End Property

        Public ReadOnly Property NumAccVer1TASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVer1TASIN
            End Get
        End Property

        Public ReadOnly Property VarAccTASI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAccTASI1
            End Get
        End Property

        Public ReadOnly Property DatVarAcc2TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAcc2TASI
            End Get
        End Property

        Public ReadOnly Property OraVarAcc2TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAcc2TASI
            End Get
        End Property

        Public ReadOnly Property TraAError2TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraAError2TASI
            End Get
        End Property

        Public ReadOnly Property DatAccRif2TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRif2TASI
            End Get
        End Property

        Public ReadOnly Property NumAccVer2TASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVer2TASI
            End Get
        End Property

        Public ReadOnly Property DatAccRif2TASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatAccRif2TASIN
            End Get
        End Property

        Public ReadOnly Property NumAccVer2TASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAccVer2TASIN
            End Get
        End Property

        Public ReadOnly Property VarAccTASI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAccTASI2
            End Get
        End Property

        Public ReadOnly Property DatVarSalTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarSalTASI
            End Get
        End Property

        Public ReadOnly Property OraVarSalTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarSalTASI
            End Get
        End Property

        Public ReadOnly Property TraSErrorTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraSErrorTASI
            End Get
        End Property

        Public ReadOnly Property DatSalRifTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatSalRifTASI
            End Get
        End Property

        Public ReadOnly Property NumSalVerTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSalVerTASI
            End Get
        End Property

        Public ReadOnly Property DatSalRifTASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatSalRifTASIN
            End Get
        End Property

        Public ReadOnly Property NumSalVerTASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSalVerTASIN
            End Get
        End Property

        Public ReadOnly Property VarSalTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarSalTASI
            End Get
        End Property

        Public ReadOnly Property DataAppBilGiugnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataAppBilGiugno
            End Get
        End Property

        Public ReadOnly Property TipoVersRateCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoVersRateCalc
            End Get
        End Property

        Public ReadOnly Property TipoVersRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoVersRate
            End Get
        End Property

        Public ReadOnly Property ProVecchiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProVecchia
            End Get
        End Property

        Public ReadOnly Property ProSettembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProSettembre
            End Get
        End Property

        Public ReadOnly Property CalcolaProrogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolaProroga
            End Get
        End Property

        Public ReadOnly Property PrDataRifUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrDataRifUni
            End Get
        End Property

        Public ReadOnly Property PrNumVerUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumVerUni
            End Get
        End Property

        Public ReadOnly Property PrMaggUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrMaggUni
            End Get
        End Property

        Public ReadOnly Property PrNumRateUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumRateUni
            End Get
        End Property

        Public ReadOnly Property PrNumGGUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumGGUni
            End Get
        End Property

        Public ReadOnly Property PrDataRifDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrDataRifDCam
            End Get
        End Property

        Public ReadOnly Property PrNumVerDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumVerDCam
            End Get
        End Property

        Public ReadOnly Property PrMaggDCamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrMaggDCam
            End Get
        End Property

        Public ReadOnly Property PrDataRifIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrDataRifIrap1
            End Get
        End Property

        Public ReadOnly Property PrNumVerIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumVerIrap1
            End Get
        End Property

        Public ReadOnly Property PrMaggIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrMaggIrap1
            End Get
        End Property

        Public ReadOnly Property PrNumRateIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumRateIrap1
            End Get
        End Property

        Public ReadOnly Property PrNumGGIrap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrNumGGIrap1
            End Get
        End Property

        Public ReadOnly Property SbloccaProrogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSbloccaProroga
            End Get
        End Property

        Public ReadOnly Property CreIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreIva
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property

        Public ReadOnly Property EsoneroVistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsoneroVisto
            End Get
        End Property

        Public ReadOnly Property CovidISAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCovidISA
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_StoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property DecretoAlluvioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDecretoAlluvione
            End Get
        End Property

        Public ReadOnly Property Rinvio2AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRinvio2Acc
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_100Row
            Get
                Return CType(Me.Rows(index), _F24_100Row)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _F24_100DataTable = CType(MyBase.Clone, _F24_100DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_F24_100Row() As _F24_100Row
            Return CType(Me.NewRow, _F24_100Row)
        End Function

        Public Sub Remove_F24_100Row(ByVal row As _F24_100Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_F24_100Row(ByVal row As _F24_100Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _F24_100Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_F24_100Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Periodo As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String) As _F24_100Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Periodo, Sys_NumArc, Sys_Storico}), _F24_100Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _F24_100Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtF24_100 As _F24_100DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtF24_100 = CType(Me.Table, _F24_100DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dtF24_100.FLAGColumn), Me.dtF24_100.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dtF24_100.FLAGColumn), value, Me.dtF24_100.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dtF24_100.DatVarColumn), Me.dtF24_100.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dtF24_100.DatVarColumn), value, Me.dtF24_100.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dtF24_100.OraVarColumn), Me.dtF24_100.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dtF24_100.OraVarColumn), value, Me.dtF24_100.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dtF24_100.FlagEditColumn), Me.dtF24_100.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dtF24_100.FlagEditColumn), value, Me.dtF24_100.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dtF24_100.ChiavePadreColumn), Me.dtF24_100.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dtF24_100.ChiavePadreColumn), value, Me.dtF24_100.ChiavePadreColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

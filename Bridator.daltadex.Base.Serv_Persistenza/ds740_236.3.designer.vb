Option Strict Off
Option Explicit On

Partial Public Class ds740_236
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_236DataTable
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
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property RiportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiporto
            End Get
        End Property
        
        Public ReadOnly Property Calc_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_B
            End Get
        End Property
        
        Public ReadOnly Property CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        
        Public ReadOnly Property FlagLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagLoc
            End Get
        End Property
        
        Public ReadOnly Property ComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComune
            End Get
        End Property
        
        Public ReadOnly Property IndirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndir
            End Get
        End Property
        
        Public ReadOnly Property CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCap
            End Get
        End Property
        
        Public ReadOnly Property ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProv
            End Get
        End Property
        
        Public ReadOnly Property CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCateg
            End Get
        End Property
        
        Public ReadOnly Property R_ClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Classe
            End Get
        End Property
        
        Public ReadOnly Property R_SezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Sezione
            End Get
        End Property
        
        Public ReadOnly Property R_FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Foglio
            End Get
        End Property
        
        Public ReadOnly Property ParticellaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcParticella
            End Get
        End Property
        
        Public ReadOnly Property R_NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_Numero
            End Get
        End Property
        
        Public ReadOnly Property R_SubAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_SubAlt
            End Get
        End Property
        
        Public ReadOnly Property R_NumProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_NumProt
            End Get
        End Property
        
        Public ReadOnly Property R_AnnoIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR_AnnoIci
            End Get
        End Property
        
        Public ReadOnly Property IdFabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIdFab
            End Get
        End Property
        
        Public ReadOnly Property TitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTitolo
            End Get
        End Property
        
        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIdImmobile
            End Get
        End Property
        
        Public ReadOnly Property IdImmobileCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIdImmobileColl
            End Get
        End Property
        
        Public ReadOnly Property ComAltaDensAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComAltaDensAb
            End Get
        End Property
        
        Public ReadOnly Property AnnotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property
        
        Public ReadOnly Property N1_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N1_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N1_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N1_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N1_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N1_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N1_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Canone
            End Get
        End Property
        
        Public ReadOnly Property N1_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N1_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N1_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N1_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N1_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N1_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N1_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N1_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N1_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N2_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N2_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N2_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N2_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N2_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N2_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N2_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Canone
            End Get
        End Property
        
        Public ReadOnly Property N2_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N2_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N2_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N2_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N2_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N2_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N2_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N2_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N2_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N3_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N3_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N3_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N3_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N3_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N3_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N3_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Canone
            End Get
        End Property
        
        Public ReadOnly Property N3_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N3_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N3_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N3_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N3_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N3_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N3_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N3_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N3_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N4_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N4_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N4_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N4_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N4_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N4_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N4_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Canone
            End Get
        End Property
        
        Public ReadOnly Property N4_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N4_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N4_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N4_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N4_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N4_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N4_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N4_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N4_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N5_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N5_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N5_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N5_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N5_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N5_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N5_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Canone
            End Get
        End Property
        
        Public ReadOnly Property N5_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N5_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N5_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N5_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N5_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N5_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N5_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N5_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N5_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N6_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N6_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N6_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N6_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N6_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N6_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N6_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Canone
            End Get
        End Property
        
        Public ReadOnly Property N6_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N6_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N6_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N6_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N6_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N6_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N6_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N6_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N6_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N7_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N7_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N7_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N7_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N7_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N7_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N7_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N7_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_Canone
            End Get
        End Property
        
        Public ReadOnly Property N7_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N7_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N7_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N7_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N7_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N7_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N7_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N7_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N7_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N7_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N8_FabbPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_FabbPrec
            End Get
        End Property
        
        Public ReadOnly Property N8_RendCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_RendCat
            End Get
        End Property
        
        Public ReadOnly Property N8_RendRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_RendRiv
            End Get
        End Property
        
        Public ReadOnly Property N8_UtilizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_Utilizzo
            End Get
        End Property
        
        Public ReadOnly Property N8_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N8_QuotaPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_QuotaPos
            End Get
        End Property
        
        Public ReadOnly Property N8_CalcRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CalcRid
            End Get
        End Property
        
        Public ReadOnly Property N8_CanoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_Canone
            End Get
        End Property
        
        Public ReadOnly Property N8_RedEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_RedEff
            End Get
        End Property
        
        Public ReadOnly Property N8_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N8_EseImuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_EseImu
            End Get
        End Property
        
        Public ReadOnly Property N8_CedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N8_AltriDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_AltriDati
            End Get
        End Property
        
        Public ReadOnly Property N8_SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property N8_SpeManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_SpeMan
            End Get
        End Property
        
        Public ReadOnly Property N8_QuoReMagQuoCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_QuoReMagQuoCan
            End Get
        End Property
        
        Public ReadOnly Property N8_OpzCedoSeccaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_OpzCedoSecca
            End Get
        End Property
        
        Public ReadOnly Property N8_CanoneStabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CanoneStab
            End Get
        End Property
        
        Public ReadOnly Property N1_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N1_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N1_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_Serie
            End Get
        End Property
        
        Public ReadOnly Property N1_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N1_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N1_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N1_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N1_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N1_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N1_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N2_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N2_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N2_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_Serie
            End Get
        End Property
        
        Public ReadOnly Property N2_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N2_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N2_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N2_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N2_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N2_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N2_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N3_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N3_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N3_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_Serie
            End Get
        End Property
        
        Public ReadOnly Property N3_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N3_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N3_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N3_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N3_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N3_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N3_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N4_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N4_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N4_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_Serie
            End Get
        End Property
        
        Public ReadOnly Property N4_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N4_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N4_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N4_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N4_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N4_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N4_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N5_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N5_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N5_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_Serie
            End Get
        End Property
        
        Public ReadOnly Property N5_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N5_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N5_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N5_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N5_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N5_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N5_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N6_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N6_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N6_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Serie
            End Get
        End Property
        
        Public ReadOnly Property N6_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N6_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N6_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N6_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N6_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N6_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N6_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N7_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N7_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N7_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_Serie
            End Get
        End Property
        
        Public ReadOnly Property N7_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N7_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N7_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N7_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N7_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N7_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N7_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N7_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7_AnnoPresEstr
            End Get
        End Property
        
        Public ReadOnly Property N8_RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_Rigo
            End Get
        End Property
        
        Public ReadOnly Property N8_DataEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_DataEstr
            End Get
        End Property
        
        Public ReadOnly Property N8_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_Serie
            End Get
        End Property
        
        Public ReadOnly Property N8_NumEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_NumEstr
            End Get
        End Property
        
        Public ReadOnly Property N8_SottNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_SottNum
            End Get
        End Property
        
        Public ReadOnly Property N8_CodComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CodComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N8_SubCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_SubCod
            End Get
        End Property
        
        Public ReadOnly Property N8_ComUffRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_ComUffReg
            End Get
        End Property
        
        Public ReadOnly Property N8_CodIdContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_CodIdContr
            End Get
        End Property
        
        Public ReadOnly Property N8_No30GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_No30GG
            End Get
        End Property
        
        Public ReadOnly Property N8_AnnoPresEstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8_AnnoPresEstr
            End Get
        End Property
        
    End Class
    
End Class

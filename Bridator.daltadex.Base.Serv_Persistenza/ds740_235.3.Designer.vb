Option Strict Off
Option Explicit On

Partial Public Class ds740_235
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_235DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property RiportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiporto
            End Get
        End Property
        
        Public ReadOnly Property Calc_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_A
            End Get
        End Property
        
        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        
        Public ReadOnly Property FlagLocColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagLoc
            End Get
        End Property
        
        Public ReadOnly Property ComuneColumn() As System.Data.DataColumn
            Get
                Return Me.dcComune
            End Get
        End Property
        
        Public ReadOnly Property ComLocColumn() As System.Data.DataColumn
            Get
                Return Me.dcComLoc
            End Get
        End Property
        
        Public ReadOnly Property ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcProv
            End Get
        End Property
        
        Public ReadOnly Property IdImmobileColumn() As System.Data.DataColumn
            Get
                Return Me.dcIdImmobile
            End Get
        End Property
        
        Public ReadOnly Property SezioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcSezione
            End Get
        End Property
        
        Public ReadOnly Property FoglioColumn() As System.Data.DataColumn
            Get
                Return Me.dcFoglio
            End Get
        End Property
        
        Public ReadOnly Property ParticellaColumn() As System.Data.DataColumn
            Get
                Return Me.dcParticella
            End Get
        End Property
        
        Public ReadOnly Property SubAltColumn() As System.Data.DataColumn
            Get
                Return Me.dcSubAlt
            End Get
        End Property
        
        Public ReadOnly Property NumProtColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumProt
            End Get
        End Property
        
        Public ReadOnly Property AnnoIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnnoIMU
            End Get
        End Property
        
        Public ReadOnly Property PartCatColumn() As System.Data.DataColumn
            Get
                Return Me.dcPartCat
            End Get
        End Property
        
        Public ReadOnly Property ClasseColumn() As System.Data.DataColumn
            Get
                Return Me.dcClasse
            End Get
        End Property
        
        Public ReadOnly Property IdTerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIdTer
            End Get
        End Property
        
        Public ReadOnly Property AnnotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property
        
        Public ReadOnly Property N1_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N1_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N1_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N1_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N1_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Quota
            End Get
        End Property
        
        Public ReadOnly Property N1_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N1_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N1_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N1_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N1_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N1_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N1_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N1_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N2_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N2_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N2_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N2_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N2_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Quota
            End Get
        End Property
        
        Public ReadOnly Property N2_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N2_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N2_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N2_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N2_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N2_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N2_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N2_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N3_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N3_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N3_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N3_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N3_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Quota
            End Get
        End Property
        
        Public ReadOnly Property N3_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N3_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N3_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N3_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N3_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N3_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N3_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N3_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N4_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N4_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N4_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N4_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N4_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Quota
            End Get
        End Property
        
        Public ReadOnly Property N4_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N4_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N4_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N4_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N4_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N4_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N4_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N4_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N5_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N5_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N5_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N5_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N5_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Quota
            End Get
        End Property
        
        Public ReadOnly Property N5_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N5_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N5_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N5_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N5_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N5_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N5_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N5_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N6_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N6_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N6_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N6_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N6_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Quota
            End Get
        End Property
        
        Public ReadOnly Property N6_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N6_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N6_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N6_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N6_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N6_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N6_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N6_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N7_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N7_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N7_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N7_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N7_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N7_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Quota
            End Get
        End Property
        
        Public ReadOnly Property N7_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N7_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N7_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N7_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N7_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N7_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N7_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N7_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N8_TerrPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TerrPrec
            End Get
        End Property
        
        Public ReadOnly Property N8_RedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_RedDom
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRDom
            End Get
        End Property
        
        Public ReadOnly Property N8_TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Titolo
            End Get
        End Property
        
        Public ReadOnly Property N8_RedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_RedAgr
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRAgr
            End Get
        End Property
        
        Public ReadOnly Property N8_GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Giorni
            End Get
        End Property
        
        Public ReadOnly Property N8_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Quota
            End Get
        End Property
        
        Public ReadOnly Property N8_AffittoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Affitto
            End Get
        End Property
        
        Public ReadOnly Property N8_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property N8_TotREseImuColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotREseImu
            End Get
        End Property
        
        Public ReadOnly Property N8_ColtDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_ColtDir
            End Get
        End Property
        
        Public ReadOnly Property N8_TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property N8_TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property N8_DomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_DomNoImp
            End Get
        End Property
        
        Public ReadOnly Property N8_TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_TotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property TotRedDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRedDom
            End Get
        End Property
        
        Public ReadOnly Property TotRImpDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property TotRImpEseIMUColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property TotReddDomImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property TotDomNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotDomNoImp
            End Get
        End Property
        
        Public ReadOnly Property TotRedAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRedAgr
            End Get
        End Property
        
        Public ReadOnly Property TotRImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property TotRNoImpAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property TotFondNoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotFondNoImp
            End Get
        End Property
        
        Public ReadOnly Property R_AreaFabColumn() As System.Data.DataColumn
            Get
                Return Me.dcR_AreaFab
            End Get
        End Property
        
        Public ReadOnly Property ValAreaFabColumn() As System.Data.DataColumn
            Get
                Return Me.dcValAreaFab
            End Get
        End Property
        
        Public ReadOnly Property StampaRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcStampaRed
            End Get
        End Property
        
        Public ReadOnly Property EsoneroColumn() As System.Data.DataColumn
            Get
                Return Me.dcEsonero
            End Get
        End Property
        
        Public ReadOnly Property DatVarImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarImm
            End Get
        End Property
        
        Public ReadOnly Property OraVarImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarImm
            End Get
        End Property
        
        Public ReadOnly Property AcquistoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAcquisto
            End Get
        End Property
        
        Public ReadOnly Property VenditaColumn() As System.Data.DataColumn
            Get
                Return Me.dcVendita
            End Get
        End Property
        
        Public ReadOnly Property ImmobileSeqColumn() As System.Data.DataColumn
            Get
                Return Me.dcImmobileSeq
            End Get
        End Property
        
        Public ReadOnly Property DatVarPossColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarPoss
            End Get
        End Property
        
        Public ReadOnly Property OraVarPossColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarPoss
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_235Row
            Get
                Return CType(Me.Rows(index),_740_235Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_235DataTable = CType(MyBase.Clone,_740_235DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_235Row() As _740_235Row
            Return CType(Me.NewRow,_740_235Row)
        End Function
        
        Public Sub Remove_740_235Row(ByVal row As _740_235Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_235Row(ByVal row As _740_235Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_235Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_235Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_235Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_740_235Row)
        End Function
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_235Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_235 As _740_235DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_235 = CType(Me.Table,_740_235DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.FLAGColumn), Me.dt740_235.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.FLAGColumn), value, Me.dt740_235.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.DatVarColumn), Me.dt740_235.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.DatVarColumn), value, Me.dt740_235.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.OraVarColumn), Me.dt740_235.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.OraVarColumn), value, Me.dt740_235.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.FlagEditColumn), Me.dt740_235.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.FlagEditColumn), value, Me.dt740_235.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.ChiavePadreColumn), Me.dt740_235.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.ChiavePadreColumn), value, Me.dt740_235.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.ChiaveCustomColumn), Me.dt740_235.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.ChiaveCustomColumn), value, Me.dt740_235.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

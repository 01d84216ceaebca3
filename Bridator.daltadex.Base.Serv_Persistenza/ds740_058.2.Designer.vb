Partial Public Class ds740_058
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_058DataTable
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
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property Calc_LMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_LM
            End Get
        End Property
        
        Public ReadOnly Property ImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresa
            End Get
        End Property
        
        Public ReadOnly Property AutonomoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAutonomo
            End Get
        End Property
        
        Public ReadOnly Property ImpFamBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpFamBar
            End Get
        End Property
        
        Public ReadOnly Property BarConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarCon
            End Get
        End Property
        
        Public ReadOnly Property PerPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerPart
            End Get
        End Property
        
        Public ReadOnly Property NumModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod
            End Get
        End Property
        
        Public ReadOnly Property LM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM1
            End Get
        End Property
        
        Public ReadOnly Property LM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM2
            End Get
        End Property
        
        Public ReadOnly Property LM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM3
            End Get
        End Property
        
        Public ReadOnly Property LM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM4
            End Get
        End Property
        
        Public ReadOnly Property LM5_L208Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5_L208
            End Get
        End Property
        
        Public ReadOnly Property LM5_Comma8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5_Comma8
            End Get
        End Property
        
        Public ReadOnly Property LM5_Comma9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5_Comma9
            End Get
        End Property
        
        Public ReadOnly Property LM5_Comma10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5_Comma10
            End Get
        End Property
        
        Public ReadOnly Property LM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5
            End Get
        End Property
        
        Public ReadOnly Property LM6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM6
            End Get
        End Property
        
        Public ReadOnly Property LM7c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM7c1
            End Get
        End Property
        
        Public ReadOnly Property LM7c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM7c2
            End Get
        End Property
        
        Public ReadOnly Property LM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM8
            End Get
        End Property
        
        Public ReadOnly Property LM9c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c1
            End Get
        End Property
        
        Public ReadOnly Property LM9c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c2
            End Get
        End Property
        
        Public ReadOnly Property LM9c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c3
            End Get
        End Property
        
        Public ReadOnly Property LM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM10
            End Get
        End Property
        
        Public ReadOnly Property LM11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM11
            End Get
        End Property
        
        Public ReadOnly Property LM1DatCesAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM1DatCesAtt
            End Get
        End Property
        
        Public ReadOnly Property DesAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDesAt
            End Get
        End Property
        
        Public ReadOnly Property LM3DaUnicoOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM3DaUnicoOld
            End Get
        End Property
        
        Public ReadOnly Property LM3DaContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM3DaContab
            End Get
        End Property
        
        Public ReadOnly Property LM5_AltCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM5_AltCompNeg
            End Get
        End Property
        
        Public ReadOnly Property LM06_PerdIllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM06_PerdIll
            End Get
        End Property
        
        Public ReadOnly Property LM07_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM07_Flag
            End Get
        End Property
        
        Public ReadOnly Property LM07_IVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM07_IVS
            End Get
        End Property
        
        Public ReadOnly Property LM07_AltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM07_Altri
            End Get
        End Property
        
        Public ReadOnly Property CessazioneCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCessazioneCPB
            End Get
        End Property
        
        Public ReadOnly Property DecadenzaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDecadenzaCPB
            End Get
        End Property
        
        Public ReadOnly Property LM21c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM21c1
            End Get
        End Property
        
        Public ReadOnly Property LM21c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM21c2
            End Get
        End Property
        
        Public ReadOnly Property LM21c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM21c3
            End Get
        End Property
        
        Public ReadOnly Property LM21c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM21c4
            End Get
        End Property
        
        Public ReadOnly Property LM22c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22c1
            End Get
        End Property
        
        Public ReadOnly Property LM22c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22c2
            End Get
        End Property
        
        Public ReadOnly Property LM22c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22c3
            End Get
        End Property
        
        Public ReadOnly Property LM22c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22c4
            End Get
        End Property
        
        Public ReadOnly Property LM22c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22c5
            End Get
        End Property
        
        Public ReadOnly Property LM22LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM22CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22Casi
            End Get
        End Property
        
        Public ReadOnly Property LM23c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23c1
            End Get
        End Property
        
        Public ReadOnly Property LM23c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23c2
            End Get
        End Property
        
        Public ReadOnly Property LM23c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23c3
            End Get
        End Property
        
        Public ReadOnly Property LM23c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23c4
            End Get
        End Property
        
        Public ReadOnly Property LM23c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23c5
            End Get
        End Property
        
        Public ReadOnly Property LM23LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM23CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23Casi
            End Get
        End Property
        
        Public ReadOnly Property LM24c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24c1
            End Get
        End Property
        
        Public ReadOnly Property LM24c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24c2
            End Get
        End Property
        
        Public ReadOnly Property LM24c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24c3
            End Get
        End Property
        
        Public ReadOnly Property LM24c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24c4
            End Get
        End Property
        
        Public ReadOnly Property LM24c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24c5
            End Get
        End Property
        
        Public ReadOnly Property LM24LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM24CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24Casi
            End Get
        End Property
        
        Public ReadOnly Property LM25c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25c1
            End Get
        End Property
        
        Public ReadOnly Property LM25c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25c2
            End Get
        End Property
        
        Public ReadOnly Property LM25c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25c3
            End Get
        End Property
        
        Public ReadOnly Property LM25c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25c4
            End Get
        End Property
        
        Public ReadOnly Property LM25c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25c5
            End Get
        End Property
        
        Public ReadOnly Property LM25LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM25CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25Casi
            End Get
        End Property
        
        Public ReadOnly Property LM26c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26c1
            End Get
        End Property
        
        Public ReadOnly Property LM26c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26c2
            End Get
        End Property
        
        Public ReadOnly Property LM26c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26c3
            End Get
        End Property
        
        Public ReadOnly Property LM26c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26c4
            End Get
        End Property
        
        Public ReadOnly Property LM26c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26c5
            End Get
        End Property
        
        Public ReadOnly Property LM26LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM26CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26Casi
            End Get
        End Property
        
        Public ReadOnly Property LM27c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27c1
            End Get
        End Property
        
        Public ReadOnly Property LM27c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27c2
            End Get
        End Property
        
        Public ReadOnly Property LM27c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27c3
            End Get
        End Property
        
        Public ReadOnly Property LM27c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27c4
            End Get
        End Property
        
        Public ReadOnly Property LM27c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27c5
            End Get
        End Property
        
        Public ReadOnly Property LM27LavAutImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27LavAutImp
            End Get
        End Property
        
        Public ReadOnly Property LM27CasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27Casi
            End Get
        End Property
        
        Public ReadOnly Property LM32c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM32c1
            End Get
        End Property
        
        Public ReadOnly Property LM32c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM32c2
            End Get
        End Property
        
        Public ReadOnly Property LM32c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM32c3
            End Get
        End Property
        
        Public ReadOnly Property LM33c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM33c1
            End Get
        End Property
        
        Public ReadOnly Property LM34c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c1
            End Get
        End Property
        
        Public ReadOnly Property LM34c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c2
            End Get
        End Property
        
        Public ReadOnly Property LM34c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c3
            End Get
        End Property
        
        Public ReadOnly Property LM35c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM35c1
            End Get
        End Property
        
        Public ReadOnly Property LM35c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM35c2
            End Get
        End Property
        
        Public ReadOnly Property LM36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM36
            End Get
        End Property
        
        Public ReadOnly Property LM37c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c1
            End Get
        End Property
        
        Public ReadOnly Property LM37c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c2
            End Get
        End Property
        
        Public ReadOnly Property LM37c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c3
            End Get
        End Property
        
        Public ReadOnly Property LM37c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4
            End Get
        End Property
        
        Public ReadOnly Property LM37c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c5
            End Get
        End Property
        
        Public ReadOnly Property LM38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM38
            End Get
        End Property
        
        Public ReadOnly Property LM39c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM39c1
            End Get
        End Property
        
        Public ReadOnly Property LM39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM39
            End Get
        End Property
        
        Public ReadOnly Property Impresa_IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpresa_II
            End Get
        End Property
        
        Public ReadOnly Property Autonomo_IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAutonomo_II
            End Get
        End Property
        
        Public ReadOnly Property ImpFamBar_IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpFamBar_II
            End Get
        End Property
        
        Public ReadOnly Property LM22CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM22Categ
            End Get
        End Property
        
        Public ReadOnly Property LM23CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM23Categ
            End Get
        End Property
        
        Public ReadOnly Property LM24CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM24Categ
            End Get
        End Property
        
        Public ReadOnly Property LM25CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM25Categ
            End Get
        End Property
        
        Public ReadOnly Property LM26CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM26Categ
            End Get
        End Property
        
        Public ReadOnly Property LM27CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM27Categ
            End Get
        End Property
        
        Public ReadOnly Property LM34c3FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c3Flag
            End Get
        End Property
        
        Public ReadOnly Property LM35_AltContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM35_AltContr
            End Get
        End Property
        
        Public ReadOnly Property LM35_CalcContrIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM35_CalcContrIVS
            End Get
        End Property
        
        Public ReadOnly Property LM35_ContrIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM35_ContrIVS
            End Get
        End Property
        
        Public ReadOnly Property NumModSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModSezII
            End Get
        End Property
        
        Public ReadOnly Property LM63_PFAnnoPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM63_PFAnnoPrec
            End Get
        End Property
        
        Public ReadOnly Property LM34_PFAnnoPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34_PFAnnoPrec
            End Get
        End Property
        
        Public ReadOnly Property ApplicaTass_PFPrecFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcApplicaTass_PFPrecF
            End Get
        End Property
        
        Public ReadOnly Property ApplicaTass_PFPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcApplicaTass_PFPrec
            End Get
        End Property
        
        Public ReadOnly Property LM40c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c1
            End Get
        End Property
        
        Public ReadOnly Property LM40c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c2
            End Get
        End Property
        
        Public ReadOnly Property LM40c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c3
            End Get
        End Property
        
        Public ReadOnly Property LM40c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c4
            End Get
        End Property
        
        Public ReadOnly Property LM40c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c5
            End Get
        End Property
        
        Public ReadOnly Property LM40c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c6
            End Get
        End Property
        
        Public ReadOnly Property LM40c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c7
            End Get
        End Property
        
        Public ReadOnly Property LM40c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c8
            End Get
        End Property
        
        Public ReadOnly Property LM40c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c9
            End Get
        End Property
        
        Public ReadOnly Property LM40c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c10
            End Get
        End Property
        
        Public ReadOnly Property LM40c11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c11
            End Get
        End Property
        
        Public ReadOnly Property LM40c12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c12
            End Get
        End Property
        
        Public ReadOnly Property LM40c13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c13
            End Get
        End Property
        
        Public ReadOnly Property LM40c15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c15
            End Get
        End Property
        
        Public ReadOnly Property LM40c16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c16
            End Get
        End Property
        
        Public ReadOnly Property LM40c17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c17
            End Get
        End Property
        
        Public ReadOnly Property LM40c20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c20
            End Get
        End Property
        
        Public ReadOnly Property LM40c21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c21
            End Get
        End Property
        
        Public ReadOnly Property LM40c22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c22
            End Get
        End Property
        
        Public ReadOnly Property LM40c23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c23
            End Get
        End Property
        
        Public ReadOnly Property LM40c40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c40
            End Get
        End Property
        
        Public ReadOnly Property LM40c41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c41
            End Get
        End Property
        
        Public ReadOnly Property LM40c1_DaCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c1_DaCR
            End Get
        End Property
        
        Public ReadOnly Property LM40c2_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c2_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c2_DaCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c2_DaCR
            End Get
        End Property
        
        Public ReadOnly Property LM40c2_DaCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c2_DaCE
            End Get
        End Property
        
        Public ReadOnly Property LM40c4_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c4_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c4_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c4_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c5_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c5_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c5_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c5_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c6_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c6_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c6_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c6_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c7_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c7_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c7_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c7_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c8_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c8_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c8_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c8_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c9_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c9_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c9_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c9_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c10_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c10_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c10_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c10_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c11_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c11_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c11_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c11_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c12_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c12_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c12_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c12_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c13_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c13_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c13_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c13_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c14_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c14_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c14_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c14_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c15_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c15_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c15_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c15_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c16_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c16_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c16_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c16_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c17_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c17_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c17_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c17_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c18_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c18_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c19_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c19_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c20_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c20_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c20_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c20_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c21_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c21_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c21_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c21_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c22_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c22_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c22_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c22_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c23_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c23_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c23_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c23_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM40c40_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c40_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c40_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c40_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM41DaRS33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM41DaRS33
            End Get
        End Property
        
        Public ReadOnly Property LM41DaRS40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM41DaRS40
            End Get
        End Property
        
        Public ReadOnly Property FlagLM41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagLM41
            End Get
        End Property
        
        Public ReadOnly Property LM41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM41
            End Get
        End Property
        
        Public ReadOnly Property LM42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM42
            End Get
        End Property
        
        Public ReadOnly Property LM43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM43
            End Get
        End Property
        
        Public ReadOnly Property LM44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM44
            End Get
        End Property
        
        Public ReadOnly Property LM45c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM45c1
            End Get
        End Property
        
        Public ReadOnly Property LM45c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM45c2
            End Get
        End Property
        
        Public ReadOnly Property LM46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM46
            End Get
        End Property
        
        Public ReadOnly Property LM47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM47
            End Get
        End Property
        
        Public ReadOnly Property LM48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM48
            End Get
        End Property
        
        Public ReadOnly Property LM49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM49
            End Get
        End Property
        
        Public ReadOnly Property ContrIVSPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrIVSPrec
            End Get
        End Property
        
        Public ReadOnly Property QuoteCollNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoteCollNew
            End Get
        End Property
        
        Public ReadOnly Property QuoteCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoteColl
            End Get
        End Property
        
        Public ReadOnly Property LM_SoggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_Sogg
            End Get
        End Property
        
        Public ReadOnly Property LM_ArtComm_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_ArtComm_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM_ArtCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_ArtComm
            End Get
        End Property
        
        Public ReadOnly Property LM_Profess_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_Profess_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM_ProfessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_Profess
            End Get
        End Property
        
        Public ReadOnly Property LM_CassaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_CassaPrev
            End Get
        End Property
        
        Public ReadOnly Property CalcSezRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcSezRS
            End Get
        End Property
        
        Public ReadOnly Property NumModUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModUti
            End Get
        End Property
        
        Public ReadOnly Property TotUtiDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotUtiDistr
            End Get
        End Property
        
        Public ReadOnly Property TotCreImpReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreImpRedd
            End Get
        End Property
        
        Public ReadOnly Property TotCreImpUtDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreImpUtDis
            End Get
        End Property
        
        Public ReadOnly Property TotAccCedutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccCeduto
            End Get
        End Property
        
        Public ReadOnly Property NumS23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumS23
            End Get
        End Property
        
        Public ReadOnly Property LM08_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM08_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM9c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM9c2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM9c3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM9c3_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM10_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM10_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM11_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM11_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM36_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM36_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c5_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c6_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM38_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM38_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM39_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM39_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM40c5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c5_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM41_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM41_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM42_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM42_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM36_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM36_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c4_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c5_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c5_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c6_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c6_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM38_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM38_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM39_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM39_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c3FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c3Flag
            End Get
        End Property
        
        Public ReadOnly Property LM37c4FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4Flag
            End Get
        End Property
        
        Public ReadOnly Property LM37c4Flag_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4Flag_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c5Flag_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c5Flag_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c4Flag_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c4Flag_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM37c5Flag_II_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM37c5Flag_II_Ires
            End Get
        End Property
        
        Public ReadOnly Property LM40c24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c24
            End Get
        End Property
        
        Public ReadOnly Property LM40c24_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c24_Man
            End Get
        End Property
        
        Public ReadOnly Property LM40c24_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c24_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM34c1FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c1Flag
            End Get
        End Property
        
        Public ReadOnly Property LM34c2FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM34c2Flag
            End Get
        End Property
        
        Public ReadOnly Property LM40c14ContrUnifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM40c14ContrUnif
            End Get
        End Property
        
        Public ReadOnly Property LM_TipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_Tipologia
            End Get
        End Property
        
        Public ReadOnly Property LM_PSDilett_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_PSDilett_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM_PSDilettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_PSDilett
            End Get
        End Property
        
        Public ReadOnly Property LM_CPprof_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_CPprof_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM_CPprofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_CPprof
            End Get
        End Property
        
        Public ReadOnly Property LM_PSDilettIII_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_PSDilettIII_Calc
            End Get
        End Property
        
        Public ReadOnly Property LM_PSDilettIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLM_PSDilettIII
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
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
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_058Row
            Get
                Return CType(Me.Rows(index),_740_058Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_058DataTable = CType(MyBase.Clone,_740_058DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_058Row() As _740_058Row
            Return CType(Me.NewRow,_740_058Row)
        End Function
        
        Public Sub Remove_740_058Row(ByVal row As _740_058Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_058Row(ByVal row As _740_058Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_058Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_058Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_058Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_058Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_058Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_058 As _740_058DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_058 = CType(Me.Table,_740_058DataTable)
        End Sub
        
    End Class
    
End Class

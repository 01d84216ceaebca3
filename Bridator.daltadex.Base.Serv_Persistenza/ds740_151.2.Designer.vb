Partial Public Class ds740_151
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_151DataTable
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
        
        Public ReadOnly Property R1CodAzINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1CodAzINPS
            End Get
        End Property
        
        Public ReadOnly Property R1CodSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1CodSede
            End Get
        End Property
        
        Public ReadOnly Property NumProspettiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumProspetti
            End Get
        End Property
        
        Public ReadOnly Property TipoIscrittoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoIscritto
            End Get
        End Property
        
        Public ReadOnly Property Riporto_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiporto_R
            End Get
        End Property
        
        Public ReadOnly Property Calc_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_R
            End Get
        End Property
        
        Public ReadOnly Property CategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCateg
            End Get
        End Property
        
        Public ReadOnly Property TitoNonAttiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTitoNonAtti
            End Get
        End Property
        
        Public ReadOnly Property R1SedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1SedeINPS
            End Get
        End Property
        
        Public ReadOnly Property R1AffittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1Affitta
            End Get
        End Property
        
        Public ReadOnly Property QuoPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoPart
            End Get
        End Property
        
        Public ReadOnly Property R1RedEffQuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1RedEffQuota
            End Get
        End Property
        
        Public ReadOnly Property R2CodiceINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CodiceINPS
            End Get
        End Property
        
        Public ReadOnly Property R2PerDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2PerDal
            End Get
        End Property
        
        Public ReadOnly Property R2PerAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2PerAl
            End Get
        End Property
        
        Public ReadOnly Property R2NoAnzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2NoAnz
            End Get
        End Property
        
        Public ReadOnly Property R2TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2Tipo
            End Get
        End Property
        
        Public ReadOnly Property R2DecDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2DecDal
            End Get
        End Property
        
        Public ReadOnly Property R2DecAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2DecAl
            End Get
        End Property
        
        Public ReadOnly Property R2RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2Red
            End Get
        End Property
        
        Public ReadOnly Property R2QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2Quota
            End Get
        End Property
        
        Public ReadOnly Property R2RedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2RedCPB
            End Get
        End Property
        
        Public ReadOnly Property R2RedMistaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2RedMistaCPB
            End Get
        End Property
        
        Public ReadOnly Property R2RedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2RedEffettivo
            End Get
        End Property
        
        Public ReadOnly Property ContrVers_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrVers_Flag
            End Get
        End Property
        
        Public ReadOnly Property R2ContrVersSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ContrVersSucc
            End Get
        End Property
        
        Public ReadOnly Property R2ContrPrevNoF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ContrPrevNoF24
            End Get
        End Property
        
        Public ReadOnly Property R2CredAnnoPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredAnnoPrec
            End Get
        End Property
        
        Public ReadOnly Property R2CredAnnoPrecF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredAnnoPrecF24
            End Get
        End Property
        
        Public ReadOnly Property R2RedMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2RedMin
            End Get
        End Property
        
        Public ReadOnly Property R2IvsMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2IvsMin
            End Get
        End Property
        
        Public ReadOnly Property CalcMat12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcMat12
            End Get
        End Property
        
        Public ReadOnly Property R2AltConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2AltCon
            End Get
        End Property
        
        Public ReadOnly Property R2QuoAssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2QuoAss
            End Get
        End Property
        
        Public ReadOnly Property R2DebCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2DebCred
            End Get
        End Property
        
        Public ReadOnly Property R2CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2Credito
            End Get
        End Property
        
        Public ReadOnly Property R2CredRimboAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredRimboA
            End Get
        End Property
        
        Public ReadOnly Property R2CredCompeAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredCompeA
            End Get
        End Property
        
        Public ReadOnly Property R2ResRimborsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ResRimborso
            End Get
        End Property
        
        Public ReadOnly Property NewNumRataMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNewNumRataMin
            End Get
        End Property
        
        Public ReadOnly Property R2RedEccMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2RedEccMin
            End Get
        End Property
        
        Public ReadOnly Property R2IvsEccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2IvsEcc
            End Get
        End Property
        
        Public ReadOnly Property CalcMat16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcMat16
            End Get
        End Property
        
        Public ReadOnly Property R2MatAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2MatAff
            End Get
        End Property
        
        Public ReadOnly Property R2ScadSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ScadSucc
            End Get
        End Property
        
        Public ReadOnly Property R2ContrCompNoF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ContrCompNoF24
            End Get
        End Property
        
        Public ReadOnly Property R2ConMinDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ConMinDeb
            End Get
        End Property
        
        Public ReadOnly Property R2ConMinCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2ConMinCre
            End Get
        End Property
        
        Public ReadOnly Property R2EccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2EccVers
            End Get
        End Property
        
        Public ReadOnly Property R2Cre98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2Cre98
            End Get
        End Property
        
        Public ReadOnly Property R2CredRimboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredRimbo
            End Get
        End Property
        
        Public ReadOnly Property R2CredCompeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredCompe
            End Get
        End Property
        
        Public ReadOnly Property R2EccResRimborsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2EccResRimborso
            End Get
        End Property
        
        Public ReadOnly Property R2CredF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2CredF24
            End Get
        End Property
        
        Public ReadOnly Property R1c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R1c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR1c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R2c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R2c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR2c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R3c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R3c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R4c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R4c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R5c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R5c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R6c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R6c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R7c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R7c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7c2DetT
            End Get
        End Property
        
        Public ReadOnly Property R8c1DetCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c1DetC
            End Get
        End Property
        
        Public ReadOnly Property R8c2DetTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c2DetT
            End Get
        End Property
        
        Public ReadOnly Property X6_EccVersICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX6_EccVersIC
            End Get
        End Property
        
        Public ReadOnly Property TotaleEccedenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleEccedenza
            End Get
        End Property
        
        Public ReadOnly Property R4TotCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4TotCred
            End Get
        End Property
        
        Public ReadOnly Property R4EccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4EccVers
            End Get
        End Property
        
        Public ReadOnly Property R4TotCredRimboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4TotCredRimbo
            End Get
        End Property
        
        Public ReadOnly Property R4TotCredCompeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR4TotCredCompe
            End Get
        End Property
        
        Public ReadOnly Property UtiCredIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCredI
            End Get
        End Property
        
        Public ReadOnly Property V_CodSogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcV_CodSog
            End Get
        End Property
        
        Public ReadOnly Property V_DalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcV_Dal
            End Get
        End Property
        
        Public ReadOnly Property V_AlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcV_Al
            End Get
        End Property
        
        Public ReadOnly Property V_Rata1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcV_Rata1
            End Get
        End Property
        
        Public ReadOnly Property V_Rata2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcV_Rata2
            End Get
        End Property
        
        Public ReadOnly Property Calcolo_RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo_Rata
            End Get
        End Property
        
        Public ReadOnly Property CalcTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcTot
            End Get
        End Property
        
        Public ReadOnly Property CalcNumCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcNumColl
            End Get
        End Property
        
        Public ReadOnly Property NumCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumColl
            End Get
        End Property
        
        Public ReadOnly Property NumCollInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumCollInf
            End Get
        End Property
        
        Public ReadOnly Property IvsMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvsMin
            End Get
        End Property
        
        Public ReadOnly Property MaternitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaternita
            End Get
        End Property
        
        Public ReadOnly Property QuotaAssoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuotaAsso
            End Get
        End Property
        
        Public ReadOnly Property TotContrTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotContrTit
            End Get
        End Property
        
        Public ReadOnly Property TotContrCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotContrColl
            End Get
        End Property
        
        Public ReadOnly Property TotContrMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotContrMin
            End Get
        End Property
        
        Public ReadOnly Property TrasF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasF24
            End Get
        End Property
        
        Public ReadOnly Property Importo_RataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_RataI
            End Get
        End Property
        
        Public ReadOnly Property Versata_RataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVersata_RataI
            End Get
        End Property
        
        Public ReadOnly Property Importo_RataIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_RataII
            End Get
        End Property
        
        Public ReadOnly Property Importo_RataIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_RataIII
            End Get
        End Property
        
        Public ReadOnly Property Importo_RataIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_RataIV
            End Get
        End Property
        
        Public ReadOnly Property ImpMinim_RataIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpMinim_RataIV
            End Get
        End Property
        
        Public ReadOnly Property CodSedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodSedeINPS
            End Get
        End Property
        
        Public ReadOnly Property SedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeINPS
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceReddito
            End Get
        End Property
        
        Public ReadOnly Property R5RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Reddito
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceReddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5Reddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Reddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceReddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5Reddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Reddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceReddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceReddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5Reddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Reddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceReddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceReddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5Reddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Reddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Red
            End Get
        End Property
        
        Public ReadOnly Property R5PerDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5PerDal
            End Get
        End Property
        
        Public ReadOnly Property R5PerAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5PerAl
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Codice
            End Get
        End Property
        
        Public ReadOnly Property R5DovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Dov
            End Get
        End Property
        
        Public ReadOnly Property R5VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5Vers
            End Get
        End Property
        
        Public ReadOnly Property R5CodiceContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CodiceContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5ContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5ContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5BaseImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BaseImp
            End Get
        End Property
        
        Public ReadOnly Property R5RedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5RedCPB
            End Get
        End Property
        
        Public ReadOnly Property R5RedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5RedEffettivo
            End Get
        End Property
        
        Public ReadOnly Property R5RedMistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5RedMisto
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceReddito
            End Get
        End Property
        
        Public ReadOnly Property R5BRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BReddito
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceReddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5BReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BReddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceReddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5BReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BReddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceReddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceReddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5BReddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BReddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceReddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceReddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5BReddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BReddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5BRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BRed
            End Get
        End Property
        
        Public ReadOnly Property R5BPerDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BPerDal
            End Get
        End Property
        
        Public ReadOnly Property R5BPerAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BPerAl
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodice
            End Get
        End Property
        
        Public ReadOnly Property R5BDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BDov
            End Get
        End Property
        
        Public ReadOnly Property R5BVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BVers
            End Get
        End Property
        
        Public ReadOnly Property R5BCodiceContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BCodiceContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5BContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5BBaseImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BBaseImp
            End Get
        End Property
        
        Public ReadOnly Property R5BRedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BRedCPB
            End Get
        End Property
        
        Public ReadOnly Property R5BRedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BRedEffettivo
            End Get
        End Property
        
        Public ReadOnly Property R5BRedMistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5BRedMisto
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceReddito
            End Get
        End Property
        
        Public ReadOnly Property R5CRedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CReddito
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceReddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5CReddito_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CReddito_2
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceReddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5CReddito_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CReddito_3
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceReddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceReddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5CReddito_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CReddito_4
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceReddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceReddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5CReddito_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CReddito_5
            End Get
        End Property
        
        Public ReadOnly Property R5CRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CRed
            End Get
        End Property
        
        Public ReadOnly Property R5CPerDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CPerDal
            End Get
        End Property
        
        Public ReadOnly Property R5CPerAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CPerAl
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodice
            End Get
        End Property
        
        Public ReadOnly Property R5CDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CDov
            End Get
        End Property
        
        Public ReadOnly Property R5CVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CVers
            End Get
        End Property
        
        Public ReadOnly Property R5CCodiceContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CCodiceContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5CContrSospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CContrSosp
            End Get
        End Property
        
        Public ReadOnly Property R5CBaseImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CBaseImp
            End Get
        End Property
        
        Public ReadOnly Property R5CRedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CRedCPB
            End Get
        End Property
        
        Public ReadOnly Property R5CRedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CRedEffettivo
            End Get
        End Property
        
        Public ReadOnly Property R5CRedMistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR5CRedMisto
            End Get
        End Property
        
        Public ReadOnly Property R6c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6c1
            End Get
        End Property
        
        Public ReadOnly Property R6c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR6c2
            End Get
        End Property
        
        Public ReadOnly Property R7PerDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7PerDal
            End Get
        End Property
        
        Public ReadOnly Property R7PerAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7PerAl
            End Get
        End Property
        
        Public ReadOnly Property R7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7
            End Get
        End Property
        
        Public ReadOnly Property R8c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c1
            End Get
        End Property
        
        Public ReadOnly Property R8c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c2
            End Get
        End Property
        
        Public ReadOnly Property R8c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c3
            End Get
        End Property
        
        Public ReadOnly Property R8c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8c4
            End Get
        End Property
        
        Public ReadOnly Property R8CredPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8CredPrec
            End Get
        End Property
        
        Public ReadOnly Property R8CredPrecF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR8CredPrecF24
            End Get
        End Property
        
        Public ReadOnly Property R9c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c1
            End Get
        End Property
        
        Public ReadOnly Property R9c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c2
            End Get
        End Property
        
        Public ReadOnly Property R9c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c3
            End Get
        End Property
        
        Public ReadOnly Property R9c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c4
            End Get
        End Property
        
        Public ReadOnly Property R9c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c5
            End Get
        End Property
        
        Public ReadOnly Property R9c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c6
            End Get
        End Property
        
        Public ReadOnly Property R9c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c7
            End Get
        End Property
        
        Public ReadOnly Property R9c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c8
            End Get
        End Property
        
        Public ReadOnly Property R9c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c9
            End Get
        End Property
        
        Public ReadOnly Property R10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR10
            End Get
        End Property
        
        Public ReadOnly Property R11c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11c1
            End Get
        End Property
        
        Public ReadOnly Property R11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11c2
            End Get
        End Property
        
        Public ReadOnly Property R11c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11c3
            End Get
        End Property
        
        Public ReadOnly Property R11CredPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11CredPrec
            End Get
        End Property
        
        Public ReadOnly Property R11CredPrecF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11CredPrecF24
            End Get
        End Property
        
        Public ReadOnly Property R11CredPrecRimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR11CredPrecRimb
            End Get
        End Property
        
        Public ReadOnly Property ImpSogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSog
            End Get
        End Property
        
        Public ReadOnly Property TotAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAcc
            End Get
        End Property
        
        Public ReadOnly Property IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRata
            End Get
        End Property
        
        Public ReadOnly Property IRata_VerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRata_Ver
            End Get
        End Property
        
        Public ReadOnly Property AccDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccDal
            End Get
        End Property
        
        Public ReadOnly Property AccAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccAl
            End Get
        End Property
        
        Public ReadOnly Property IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRata
            End Get
        End Property
        
        Public ReadOnly Property IIRata_VerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRata_Ver
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RR_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RR_Art
            End Get
        End Property
        
        Public ReadOnly Property TotaleDovutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleDovuto
            End Get
        End Property
        
        Public ReadOnly Property IvsMinCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvsMinColl
            End Get
        End Property
        
        Public ReadOnly Property MaternitaCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaternitaColl
            End Get
        End Property
        
        Public ReadOnly Property QuotaAssoCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuotaAssoColl
            End Get
        End Property
        
        Public ReadOnly Property TotaleDovutoCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleDovutoColl
            End Get
        End Property
        
        Public ReadOnly Property CalcSezRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcSezRate
            End Get
        End Property
        
        Public ReadOnly Property IRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRataTit
            End Get
        End Property
        
        Public ReadOnly Property IIRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRataTit
            End Get
        End Property
        
        Public ReadOnly Property IIIRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIIRataTit
            End Get
        End Property
        
        Public ReadOnly Property IVRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataTit
            End Get
        End Property
        
        Public ReadOnly Property TotaleContributoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleContributo
            End Get
        End Property
        
        Public ReadOnly Property IRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRataColl
            End Get
        End Property
        
        Public ReadOnly Property IIRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRataColl
            End Get
        End Property
        
        Public ReadOnly Property IIIRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIIRataColl
            End Get
        End Property
        
        Public ReadOnly Property IVRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataColl
            End Get
        End Property
        
        Public ReadOnly Property TotContrTitDiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotContrTitDiCui
            End Get
        End Property
        
        Public ReadOnly Property TotaleContrDiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleContrDiCui
            End Get
        End Property
        
        Public ReadOnly Property IVRataTitReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataTitReddMin
            End Get
        End Property
        
        Public ReadOnly Property IVRataCollReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataCollReddMin
            End Get
        End Property
        
        Public ReadOnly Property CalF24MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalF24Min
            End Get
        End Property
        
        Public ReadOnly Property CreF24MinPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24MinPre
            End Get
        End Property
        
        Public ReadOnly Property CreF24MinCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24MinCor
            End Get
        End Property
        
        Public ReadOnly Property CalF24EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalF24Ecc
            End Get
        End Property
        
        Public ReadOnly Property CreF24EccPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24EccPre
            End Get
        End Property
        
        Public ReadOnly Property CreF24EccCorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24EccCor
            End Get
        End Property
        
        Public ReadOnly Property R3c1DetPreCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3c1DetPreC
            End Get
        End Property
        
        Public ReadOnly Property R3c2DetPreTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3c2DetPreT
            End Get
        End Property
        
        Public ReadOnly Property R7c1DetPreCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7c1DetPreC
            End Get
        End Property
        
        Public ReadOnly Property R7c2DetPreTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7c2DetPreT
            End Get
        End Property
        
        Public ReadOnly Property SoggIscrittoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSoggIscritto
            End Get
        End Property
        
        Public ReadOnly Property UtiCredIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCredII
            End Get
        End Property
        
        Public ReadOnly Property SoggIscrittoSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSoggIscrittoSezII
            End Get
        End Property
        
        Public ReadOnly Property CalcR2CredAnteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcR2CredAnte
            End Get
        End Property
        
        Public ReadOnly Property CalcR2CredCompF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcR2CredCompF24
            End Get
        End Property
        
        Public ReadOnly Property R3CredCompc1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3CredCompc1C
            End Get
        End Property
        
        Public ReadOnly Property R3CredCompc2TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR3CredCompc2T
            End Get
        End Property
        
        Public ReadOnly Property R7CredCompc1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7CredCompc1C
            End Get
        End Property
        
        Public ReadOnly Property R7CredCompc2TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR7CredCompc2T
            End Get
        End Property
        
        Public ReadOnly Property InsManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInsMan
            End Get
        End Property
        
        Public ReadOnly Property TitoNonAtti_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTitoNonAtti_RM
            End Get
        End Property
        
        Public ReadOnly Property CreF24MinPreUtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24MinPreUt
            End Get
        End Property
        
        Public ReadOnly Property CreF24EccPreUtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreF24EccPreUt
            End Get
        End Property
        
        Public ReadOnly Property CalcPerR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcPerR2
            End Get
        End Property
        
        Public ReadOnly Property CalcTotContrCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcTotContrColl
            End Get
        End Property
        
        Public ReadOnly Property CalcTotContribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcTotContrib
            End Get
        End Property
        
        Public ReadOnly Property Importo_TRataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_TRataI
            End Get
        End Property
        
        Public ReadOnly Property Importo_TRataIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_TRataII
            End Get
        End Property
        
        Public ReadOnly Property Importo_TRataIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_TRataIII
            End Get
        End Property
        
        Public ReadOnly Property Importo_TRataIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_TRataIV
            End Get
        End Property
        
        Public ReadOnly Property Importo_CRataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_CRataI
            End Get
        End Property
        
        Public ReadOnly Property Importo_CRataIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_CRataII
            End Get
        End Property
        
        Public ReadOnly Property Importo_CRataIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_CRataIII
            End Get
        End Property
        
        Public ReadOnly Property Importo_CRataIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto_CRataIV
            End Get
        End Property
        
        Public ReadOnly Property R9c1RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcR9c1Rip
            End Get
        End Property
        
        Public ReadOnly Property UtiCredIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCredIII
            End Get
        End Property
        
        Public ReadOnly Property CodSedeINPSIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodSedeINPSIII
            End Get
        End Property
        
        Public ReadOnly Property SedeINPSIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeINPSIII
            End Get
        End Property
        
        Public ReadOnly Property CalcImpSogIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcImpSogIII
            End Get
        End Property
        
        Public ReadOnly Property ImpSogIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSogIII
            End Get
        End Property
        
        Public ReadOnly Property TotAccIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccIII
            End Get
        End Property
        
    End Class
    
End Class

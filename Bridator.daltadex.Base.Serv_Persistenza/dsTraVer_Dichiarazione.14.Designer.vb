Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OldOraVarColumn() As DataColumn
            Get
                Return Me.dcOldOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property
        
        Public ReadOnly Property OldVar_OraColumn() As DataColumn
            Get
                Return Me.dcOldVar_Ora
            End Get
        End Property
        
        Public ReadOnly Property Filler001Column() As DataColumn
            Get
                Return Me.dcFiller001
            End Get
        End Property
        
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaColumn() As DataColumn
            Get
                Return Me.dcForzatura
            End Get
        End Property
        
        Public ReadOnly Property AggOmnibusColumn() As DataColumn
            Get
                Return Me.dcAggOmnibus
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        Public ReadOnly Property TipoStampaColumn() As DataColumn
            Get
                Return Me.dcTipoStampa
            End Get
        End Property
        
        Public ReadOnly Property DisplayStColumn() As DataColumn
            Get
                Return Me.dcDisplaySt
            End Get
        End Property
        
        Public ReadOnly Property ModVerColumn() As DataColumn
            Get
                Return Me.dcModVer
            End Get
        End Property
        
        Public ReadOnly Property CodAbiColumn() As DataColumn
            Get
                Return Me.dcCodAbi
            End Get
        End Property
        
        Public ReadOnly Property CodCabColumn() As DataColumn
            Get
                Return Me.dcCodCab
            End Get
        End Property
        
        Public ReadOnly Property CodAzINPSColumn() As DataColumn
            Get
                Return Me.dcCodAzINPS
            End Get
        End Property
        
        Public ReadOnly Property CodSedeColumn() As DataColumn
            Get
                Return Me.dcCodSede
            End Get
        End Property
        
        Public ReadOnly Property SedeInaColumn() As DataColumn
            Get
                Return Me.dcSedeIna
            End Get
        End Property
        
        Public ReadOnly Property Pos1InaColumn() As DataColumn
            Get
                Return Me.dcPos1Ina
            End Get
        End Property
        
        Public ReadOnly Property Pos2InaColumn() As DataColumn
            Get
                Return Me.dcPos2Ina
            End Get
        End Property
        
        Public ReadOnly Property FillerColumn() As DataColumn
            Get
                Return Me.dcFiller
            End Get
        End Property
        
        Public ReadOnly Property MatrInpsColumn() As DataColumn
            Get
                Return Me.dcMatrInps
            End Get
        End Property
        
        Public ReadOnly Property FilialeColumn() As DataColumn
            Get
                Return Me.dcFiliale
            End Get
        End Property
        
        Public ReadOnly Property FillerSimColumn() As DataColumn
            Get
                Return Me.dcFillerSim
            End Get
        End Property
        
        Public ReadOnly Property RicalcColumn() As DataColumn
            Get
                Return Me.dcRicalc
            End Get
        End Property
        
        Public ReadOnly Property NoMessagColumn() As DataColumn
            Get
                Return Me.dcNoMessag
            End Get
        End Property
        
        Public ReadOnly Property PerCorrColumn() As DataColumn
            Get
                Return Me.dcPerCorr
            End Get
        End Property
        
        Public ReadOnly Property Filler138Column() As DataColumn
            Get
                Return Me.dcFiller138
            End Get
        End Property
        
        Public ReadOnly Property PerUltimoColumn() As DataColumn
            Get
                Return Me.dcPerUltimo
            End Get
        End Property
        
        Public ReadOnly Property FlagVarPerColumn() As DataColumn
            Get
                Return Me.dcFlagVarPer
            End Get
        End Property
        
        Public ReadOnly Property Filler068Column() As DataColumn
            Get
                Return Me.dcFiller068
            End Get
        End Property
        
        Public ReadOnly Property Filler069Column() As DataColumn
            Get
                Return Me.dcFiller069
            End Get
        End Property
        
        Public ReadOnly Property Filler070Column() As DataColumn
            Get
                Return Me.dcFiller070
            End Get
        End Property
        
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return Me.dcNumGG
            End Get
        End Property
        
        Public ReadOnly Property MaggColumn() As DataColumn
            Get
                Return Me.dcMagg
            End Get
        End Property
        
        Public ReadOnly Property Filler071Column() As DataColumn
            Get
                Return Me.dcFiller071
            End Get
        End Property
        
        Public ReadOnly Property Filler072Column() As DataColumn
            Get
                Return Me.dcFiller072
            End Get
        End Property
        
        Public ReadOnly Property Filler073Column() As DataColumn
            Get
                Return Me.dcFiller073
            End Get
        End Property
        
        Public ReadOnly Property NumGGIvaColumn() As DataColumn
            Get
                Return Me.dcNumGGIva
            End Get
        End Property
        
        Public ReadOnly Property MaggIvaColumn() As DataColumn
            Get
                Return Me.dcMaggIva
            End Get
        End Property
        
        Public ReadOnly Property FlagVarIvaColumn() As DataColumn
            Get
                Return Me.dcFlagVarIva
            End Get
        End Property
        
        Public ReadOnly Property Filler074Column() As DataColumn
            Get
                Return Me.dcFiller074
            End Get
        End Property
        
        Public ReadOnly Property Filler075Column() As DataColumn
            Get
                Return Me.dcFiller075
            End Get
        End Property
        
        Public ReadOnly Property Filler076Column() As DataColumn
            Get
                Return Me.dcFiller076
            End Get
        End Property
        
        Public ReadOnly Property Filler084Column() As DataColumn
            Get
                Return Me.dcFiller084
            End Get
        End Property
        
        Public ReadOnly Property Filler085Column() As DataColumn
            Get
                Return Me.dcFiller085
            End Get
        End Property
        
        Public ReadOnly Property Filler086Column() As DataColumn
            Get
                Return Me.dcFiller086
            End Get
        End Property
        
        Public ReadOnly Property Filler087Column() As DataColumn
            Get
                Return Me.dcFiller087
            End Get
        End Property
        
        Public ReadOnly Property Filler088Column() As DataColumn
            Get
                Return Me.dcFiller088
            End Get
        End Property
        
        Public ReadOnly Property Filler089Column() As DataColumn
            Get
                Return Me.dcFiller089
            End Get
        End Property
        
        Public ReadOnly Property Filler090Column() As DataColumn
            Get
                Return Me.dcFiller090
            End Get
        End Property
        
        Public ReadOnly Property Filler091Column() As DataColumn
            Get
                Return Me.dcFiller091
            End Get
        End Property
        
        Public ReadOnly Property Filler092Column() As DataColumn
            Get
                Return Me.dcFiller092
            End Get
        End Property
        
        Public ReadOnly Property Filler093Column() As DataColumn
            Get
                Return Me.dcFiller093
            End Get
        End Property
        
        Public ReadOnly Property FlagVarUniColumn() As DataColumn
            Get
                Return Me.dcFlagVarUni
            End Get
        End Property
        
        Public ReadOnly Property Filler094Column() As DataColumn
            Get
                Return Me.dcFiller094
            End Get
        End Property
        
        Public ReadOnly Property Filler097Column() As DataColumn
            Get
                Return Me.dcFiller097
            End Get
        End Property
        
        Public ReadOnly Property Filler098Column() As DataColumn
            Get
                Return Me.dcFiller098
            End Get
        End Property
        
        Public ReadOnly Property Filler099Column() As DataColumn
            Get
                Return Me.dcFiller099
            End Get
        End Property
        
        Public ReadOnly Property Filler100Column() As DataColumn
            Get
                Return Me.dcFiller100
            End Get
        End Property
        
        Public ReadOnly Property Filler106Column() As DataColumn
            Get
                Return Me.dcFiller106
            End Get
        End Property
        
        Public ReadOnly Property Filler095Column() As DataColumn
            Get
                Return Me.dcFiller095
            End Get
        End Property
        
        Public ReadOnly Property Filler096Column() As DataColumn
            Get
                Return Me.dcFiller096
            End Get
        End Property
        
        Public ReadOnly Property Filler101Column() As DataColumn
            Get
                Return Me.dcFiller101
            End Get
        End Property
        
        Public ReadOnly Property Filler024Column() As DataColumn
            Get
                Return Me.dcFiller024
            End Get
        End Property
        
        Public ReadOnly Property Filler025Column() As DataColumn
            Get
                Return Me.dcFiller025
            End Get
        End Property
        
        Public ReadOnly Property Filler026Column() As DataColumn
            Get
                Return Me.dcFiller026
            End Get
        End Property
        
        Public ReadOnly Property Filler027Column() As DataColumn
            Get
                Return Me.dcFiller027
            End Get
        End Property
        
        Public ReadOnly Property Filler028Column() As DataColumn
            Get
                Return Me.dcFiller028
            End Get
        End Property
        
        Public ReadOnly Property Filler029Column() As DataColumn
            Get
                Return Me.dcFiller029
            End Get
        End Property
        
        Public ReadOnly Property Filler030Column() As DataColumn
            Get
                Return Me.dcFiller030
            End Get
        End Property
        
        Public ReadOnly Property Filler031Column() As DataColumn
            Get
                Return Me.dcFiller031
            End Get
        End Property
        
        Public ReadOnly Property Filler032Column() As DataColumn
            Get
                Return Me.dcFiller032
            End Get
        End Property
        
        Public ReadOnly Property Filler033Column() As DataColumn
            Get
                Return Me.dcFiller033
            End Get
        End Property
        
        Public ReadOnly Property Filler034Column() As DataColumn
            Get
                Return Me.dcFiller034
            End Get
        End Property
        
        Public ReadOnly Property Filler035Column() As DataColumn
            Get
                Return Me.dcFiller035
            End Get
        End Property
        
        Public ReadOnly Property Filler036Column() As DataColumn
            Get
                Return Me.dcFiller036
            End Get
        End Property
        
        Public ReadOnly Property Filler037Column() As DataColumn
            Get
                Return Me.dcFiller037
            End Get
        End Property
        
        Public ReadOnly Property Filler038Column() As DataColumn
            Get
                Return Me.dcFiller038
            End Get
        End Property
        
        Public ReadOnly Property Filler039Column() As DataColumn
            Get
                Return Me.dcFiller039
            End Get
        End Property
        
        Public ReadOnly Property Filler040Column() As DataColumn
            Get
                Return Me.dcFiller040
            End Get
        End Property
        
        Public ReadOnly Property Filler041Column() As DataColumn
            Get
                Return Me.dcFiller041
            End Get
        End Property
        
        Public ReadOnly Property Filler042Column() As DataColumn
            Get
                Return Me.dcFiller042
            End Get
        End Property
        
        Public ReadOnly Property Filler043Column() As DataColumn
            Get
                Return Me.dcFiller043
            End Get
        End Property
        
        Public ReadOnly Property Filler044Column() As DataColumn
            Get
                Return Me.dcFiller044
            End Get
        End Property
        
        Public ReadOnly Property Filler045Column() As DataColumn
            Get
                Return Me.dcFiller045
            End Get
        End Property
        
        Public ReadOnly Property Filler046Column() As DataColumn
            Get
                Return Me.dcFiller046
            End Get
        End Property
        
        Public ReadOnly Property Filler047Column() As DataColumn
            Get
                Return Me.dcFiller047
            End Get
        End Property
        
        Public ReadOnly Property Filler048Column() As DataColumn
            Get
                Return Me.dcFiller048
            End Get
        End Property
        
        Public ReadOnly Property Filler049Column() As DataColumn
            Get
                Return Me.dcFiller049
            End Get
        End Property
        
        Public ReadOnly Property DataRifF24Column() As DataColumn
            Get
                Return Me.dcDataRifF24
            End Get
        End Property
        
        Public ReadOnly Property TipoF24Column() As DataColumn
            Get
                Return Me.dcTipoF24
            End Get
        End Property
        
        Public ReadOnly Property FlagVarRavColumn() As DataColumn
            Get
                Return Me.dcFlagVarRav
            End Get
        End Property
        
        Public ReadOnly Property BloccaRateUniColumn() As DataColumn
            Get
                Return Me.dcBloccaRateUni
            End Get
        End Property
        
        Public ReadOnly Property BloccaRateUni2001Column() As DataColumn
            Get
                Return Me.dcBloccaRateUni2001
            End Get
        End Property
        
        Public ReadOnly Property BloccaRateIvaNoUniColumn() As DataColumn
            Get
                Return Me.dcBloccaRateIvaNoUni
            End Get
        End Property
        
        Public ReadOnly Property PerVersDaRicColumn() As DataColumn
            Get
                Return Me.dcPerVersDaRic
            End Get
        End Property
        
        Public ReadOnly Property Filler050Column() As DataColumn
            Get
                Return Me.dcFiller050
            End Get
        End Property
        
        Public ReadOnly Property Filler051Column() As DataColumn
            Get
                Return Me.dcFiller051
            End Get
        End Property
        
        Public ReadOnly Property Filler052Column() As DataColumn
            Get
                Return Me.dcFiller052
            End Get
        End Property
        
        Public ReadOnly Property Filler053Column() As DataColumn
            Get
                Return Me.dcFiller053
            End Get
        End Property
        
        Public ReadOnly Property Filler054Column() As DataColumn
            Get
                Return Me.dcFiller054
            End Get
        End Property
        
        Public ReadOnly Property Filler055Column() As DataColumn
            Get
                Return Me.dcFiller055
            End Get
        End Property
        
        Public ReadOnly Property Filler056Column() As DataColumn
            Get
                Return Me.dcFiller056
            End Get
        End Property
        
        Public ReadOnly Property Filler057Column() As DataColumn
            Get
                Return Me.dcFiller057
            End Get
        End Property
        
        Public ReadOnly Property Filler058Column() As DataColumn
            Get
                Return Me.dcFiller058
            End Get
        End Property
        
        Public ReadOnly Property Filler059Column() As DataColumn
            Get
                Return Me.dcFiller059
            End Get
        End Property
        
        Public ReadOnly Property Filler060Column() As DataColumn
            Get
                Return Me.dcFiller060
            End Get
        End Property
        
        Public ReadOnly Property Filler061Column() As DataColumn
            Get
                Return Me.dcFiller061
            End Get
        End Property
        
        Public ReadOnly Property Filler062Column() As DataColumn
            Get
                Return Me.dcFiller062
            End Get
        End Property
        
        Public ReadOnly Property Filler102Column() As DataColumn
            Get
                Return Me.dcFiller102
            End Get
        End Property
        
        Public ReadOnly Property Filler103Column() As DataColumn
            Get
                Return Me.dcFiller103
            End Get
        End Property
        
        Public ReadOnly Property Filler104Column() As DataColumn
            Get
                Return Me.dcFiller104
            End Get
        End Property
        
        Public ReadOnly Property Filler105Column() As DataColumn
            Get
                Return Me.dcFiller105
            End Get
        End Property
        
        Public ReadOnly Property TipoConsColumn() As DataColumn
            Get
                Return Me.dcTipoCons
            End Get
        End Property
        
        Public ReadOnly Property NumCcColumn() As DataColumn
            Get
                Return Me.dcNumCc
            End Get
        End Property
        
        Public ReadOnly Property Filler023Column() As DataColumn
            Get
                Return Me.dcFiller023
            End Get
        End Property
        
        Public ReadOnly Property CodiceFornitoreColumn() As DataColumn
            Get
                Return Me.dcCodiceFornitore
            End Get
        End Property
        
        Public ReadOnly Property CodFisIntestatarioColumn() As DataColumn
            Get
                Return Me.dcCodFisIntestatario
            End Get
        End Property
        
        Public ReadOnly Property DataRifConColumn() As DataColumn
            Get
                Return Me.dcDataRifCon
            End Get
        End Property
        
        Public ReadOnly Property NumVerConColumn() As DataColumn
            Get
                Return Me.dcNumVerCon
            End Get
        End Property
        
        Public ReadOnly Property DataRifConNColumn() As DataColumn
            Get
                Return Me.dcDataRifConN
            End Get
        End Property
        
        Public ReadOnly Property NumVerConNColumn() As DataColumn
            Get
                Return Me.dcNumVerConN
            End Get
        End Property
        
        Public ReadOnly Property VarConColumn() As DataColumn
            Get
                Return Me.dcVarCon
            End Get
        End Property
        
        Public ReadOnly Property DatVarOmnColumn() As DataColumn
            Get
                Return Me.dcDatVarOmn
            End Get
        End Property
        
        Public ReadOnly Property DataRifCncColumn() As DataColumn
            Get
                Return Me.dcDataRifCnc
            End Get
        End Property
        
        Public ReadOnly Property NumVerCncColumn() As DataColumn
            Get
                Return Me.dcNumVerCnc
            End Get
        End Property
        
        Public ReadOnly Property DataRifCncNColumn() As DataColumn
            Get
                Return Me.dcDataRifCncN
            End Get
        End Property
        
        Public ReadOnly Property NumVerCncNColumn() As DataColumn
            Get
                Return Me.dcNumVerCncN
            End Get
        End Property
        
        Public ReadOnly Property VarCncColumn() As DataColumn
            Get
                Return Me.dcVarCnc
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property
        
        Public ReadOnly Property CodCINColumn() As DataColumn
            Get
                Return Me.dcCodCIN
            End Get
        End Property
        
        Public ReadOnly Property CodSedeDM10Column() As DataColumn
            Get
                Return Me.dcCodSedeDM10
            End Get
        End Property
        
        Public ReadOnly Property Filler067Column() As DataColumn
            Get
                Return Me.dcFiller067
            End Get
        End Property
        
        Public ReadOnly Property CodCabAddColumn() As DataColumn
            Get
                Return Me.dcCodCabAdd
            End Get
        End Property
        
        Public ReadOnly Property Filler080Column() As DataColumn
            Get
                Return Me.dcFiller080
            End Get
        End Property
        
        Public ReadOnly Property Filler081Column() As DataColumn
            Get
                Return Me.dcFiller081
            End Get
        End Property
        
        Public ReadOnly Property CodSiaColumn() As DataColumn
            Get
                Return Me.dcCodSia
            End Get
        End Property
        
        Public ReadOnly Property CodSiaVeicColumn() As DataColumn
            Get
                Return Me.dcCodSiaVeic
            End Get
        End Property
        
        Public ReadOnly Property AbiRifColumn() As DataColumn
            Get
                Return Me.dcAbiRif
            End Get
        End Property
        
        Public ReadOnly Property CabRifColumn() As DataColumn
            Get
                Return Me.dcCabRif
            End Get
        End Property
        
        Public ReadOnly Property TraSErrorICI9Column() As DataColumn
            Get
                Return Me.dcTraSErrorICI9
            End Get
        End Property
        
        Public ReadOnly Property TraAErrorICI9Column() As DataColumn
            Get
                Return Me.dcTraAErrorICI9
            End Get
        End Property
        
        Public ReadOnly Property VarAccIci9Column() As DataColumn
            Get
                Return Me.dcVarAccIci9
            End Get
        End Property
        
        Public ReadOnly Property DatAccRifIci9Column() As DataColumn
            Get
                Return Me.dcDatAccRifIci9
            End Get
        End Property
        
        Public ReadOnly Property NumAccVerIci9Column() As DataColumn
            Get
                Return Me.dcNumAccVerIci9
            End Get
        End Property
        
        Public ReadOnly Property DatAccRifIciN9Column() As DataColumn
            Get
                Return Me.dcDatAccRifIciN9
            End Get
        End Property
        
        Public ReadOnly Property NumAccVerIciN9Column() As DataColumn
            Get
                Return Me.dcNumAccVerIciN9
            End Get
        End Property
        
        Public ReadOnly Property VarSalIci9Column() As DataColumn
            Get
                Return Me.dcVarSalIci9
            End Get
        End Property
        
        Public ReadOnly Property DatSalRifIci9Column() As DataColumn
            Get
                Return Me.dcDatSalRifIci9
            End Get
        End Property
        
        Public ReadOnly Property NumSalVerIci9Column() As DataColumn
            Get
                Return Me.dcNumSalVerIci9
            End Get
        End Property
        
        Public ReadOnly Property DatSalRifIciN9Column() As DataColumn
            Get
                Return Me.dcDatSalRifIciN9
            End Get
        End Property
        
        Public ReadOnly Property NumSalVerIciN9Column() As DataColumn
            Get
                Return Me.dcNumSalVerIciN9
            End Get
        End Property
        
        Public ReadOnly Property OraVarOmnColumn() As DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property
        
        Public ReadOnly Property TipoCalcoloColumn() As DataColumn
            Get
                Return Me.dcTipoCalcolo
            End Get
        End Property
        
        Public ReadOnly Property DataRiaCrColumn() As DataColumn
            Get
                Return Me.dcDataRiaCr
            End Get
        End Property
        
        Public ReadOnly Property VarRiacColumn() As DataColumn
            Get
                Return Me.dcVarRiac
            End Get
        End Property
        
        Public ReadOnly Property DataRicPerColumn() As DataColumn
            Get
                Return Me.dcDataRicPer
            End Get
        End Property
        
        Public ReadOnly Property VarRicColumn() As DataColumn
            Get
                Return Me.dcVarRic
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property
        
        Public ReadOnly Property Filler065Column() As DataColumn
            Get
                Return Me.dcFiller065
            End Get
        End Property
        
        Public ReadOnly Property Filler066Column() As DataColumn
            Get
                Return Me.dcFiller066
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtilColumn() As DataColumn
            Get
                Return Me.dcPerIniUtil
            End Get
        End Property
        
        Public ReadOnly Property NVerRiaCrColumn() As DataColumn
            Get
                Return Me.dcNVerRiaCr
            End Get
        End Property
        
        Public ReadOnly Property NVerRicPerColumn() As DataColumn
            Get
                Return Me.dcNVerRicPer
            End Get
        End Property
        
        Public ReadOnly Property Filler006Column() As DataColumn
            Get
                Return Me.dcFiller006
            End Get
        End Property
        
        Public ReadOnly Property Filler007Column() As DataColumn
            Get
                Return Me.dcFiller007
            End Get
        End Property
        
        Public ReadOnly Property Filler008Column() As DataColumn
            Get
                Return Me.dcFiller008
            End Get
        End Property
        
        Public ReadOnly Property Filler009Column() As DataColumn
            Get
                Return Me.dcFiller009
            End Get
        End Property
        
        Public ReadOnly Property Filler010Column() As DataColumn
            Get
                Return Me.dcFiller010
            End Get
        End Property
        
        Public ReadOnly Property Filler011Column() As DataColumn
            Get
                Return Me.dcFiller011
            End Get
        End Property
        
        Public ReadOnly Property Filler012Column() As DataColumn
            Get
                Return Me.dcFiller012
            End Get
        End Property
        
        Public ReadOnly Property Filler013Column() As DataColumn
            Get
                Return Me.dcFiller013
            End Get
        End Property
        
        Public ReadOnly Property Filler014Column() As DataColumn
            Get
                Return Me.dcFiller014
            End Get
        End Property
        
        Public ReadOnly Property Filler015Column() As DataColumn
            Get
                Return Me.dcFiller015
            End Get
        End Property
        
        Public ReadOnly Property Filler016Column() As DataColumn
            Get
                Return Me.dcFiller016
            End Get
        End Property
        
        Public ReadOnly Property Filler017Column() As DataColumn
            Get
                Return Me.dcFiller017
            End Get
        End Property
        
        Public ReadOnly Property Filler018Column() As DataColumn
            Get
                Return Me.dcFiller018
            End Get
        End Property
        
        Public ReadOnly Property Filler019Column() As DataColumn
            Get
                Return Me.dcFiller019
            End Get
        End Property
        
        Public ReadOnly Property Filler020Column() As DataColumn
            Get
                Return Me.dcFiller020
            End Get
        End Property
        
        Public ReadOnly Property Filler021Column() As DataColumn
            Get
                Return Me.dcFiller021
            End Get
        End Property
        
        Public ReadOnly Property Filler082Column() As DataColumn
            Get
                Return Me.dcFiller082
            End Get
        End Property
        
        Public ReadOnly Property Filler083Column() As DataColumn
            Get
                Return Me.dcFiller083
            End Get
        End Property
        
        Public ReadOnly Property Filler077Column() As DataColumn
            Get
                Return Me.dcFiller077
            End Get
        End Property
        
        Public ReadOnly Property Filler078Column() As DataColumn
            Get
                Return Me.dcFiller078
            End Get
        End Property
        
        Public ReadOnly Property DataRifRavColumn() As DataColumn
            Get
                Return Me.dcDataRifRav
            End Get
        End Property
        
        Public ReadOnly Property NumVerRavColumn() As DataColumn
            Get
                Return Me.dcNumVerRav
            End Get
        End Property
        
        Public ReadOnly Property BancaColumn() As DataColumn
            Get
                Return Me.dcBanca
            End Get
        End Property
        
        Public ReadOnly Property AgenziaColumn() As DataColumn
            Get
                Return Me.dcAgenzia
            End Get
        End Property
        
        Public ReadOnly Property ProvColumn() As DataColumn
            Get
                Return Me.dcProv
            End Get
        End Property
        
        Public ReadOnly Property UtilCredColumn() As DataColumn
            Get
                Return Me.dcUtilCred
            End Get
        End Property
        
        Public ReadOnly Property PaeseIBANColumn() As DataColumn
            Get
                Return Me.dcPaeseIBAN
            End Get
        End Property
        
        Public ReadOnly Property CodContColumn() As DataColumn
            Get
                Return Me.dcCodCont
            End Get
        End Property
        
        Public ReadOnly Property Filler063Column() As DataColumn
            Get
                Return Me.dcFiller063
            End Get
        End Property
        
        Public ReadOnly Property Filler064Column() As DataColumn
            Get
                Return Me.dcFiller064
            End Get
        End Property
        
        Public ReadOnly Property PerVersDaRicFinColumn() As DataColumn
            Get
                Return Me.dcPerVersDaRicFin
            End Get
        End Property
        
        Public ReadOnly Property Filler002Column() As DataColumn
            Get
                Return Me.dcFiller002
            End Get
        End Property
        
        Public ReadOnly Property Filler003Column() As DataColumn
            Get
                Return Me.dcFiller003
            End Get
        End Property
        
        Public ReadOnly Property Filler110Column() As DataColumn
            Get
                Return Me.dcFiller110
            End Get
        End Property
        
        Public ReadOnly Property Filler111Column() As DataColumn
            Get
                Return Me.dcFiller111
            End Get
        End Property
        
        Public ReadOnly Property Filler112Column() As DataColumn
            Get
                Return Me.dcFiller112
            End Get
        End Property
        
        Public ReadOnly Property Filler113Column() As DataColumn
            Get
                Return Me.dcFiller113
            End Get
        End Property
        
        Public ReadOnly Property Filler114Column() As DataColumn
            Get
                Return Me.dcFiller114
            End Get
        End Property
        
        Public ReadOnly Property Filler115Column() As DataColumn
            Get
                Return Me.dcFiller115
            End Get
        End Property
        
        Public ReadOnly Property Filler116Column() As DataColumn
            Get
                Return Me.dcFiller116
            End Get
        End Property
        
        Public ReadOnly Property Filler117Column() As DataColumn
            Get
                Return Me.dcFiller117
            End Get
        End Property
        
        Public ReadOnly Property Filler118Column() As DataColumn
            Get
                Return Me.dcFiller118
            End Get
        End Property
        
        Public ReadOnly Property Filler119Column() As DataColumn
            Get
                Return Me.dcFiller119
            End Get
        End Property
        
        Public ReadOnly Property Filler120Column() As DataColumn
            Get
                Return Me.dcFiller120
            End Get
        End Property
        
        Public ReadOnly Property Filler121Column() As DataColumn
            Get
                Return Me.dcFiller121
            End Get
        End Property
        
        Public ReadOnly Property Filler122Column() As DataColumn
            Get
                Return Me.dcFiller122
            End Get
        End Property
        
        Public ReadOnly Property Filler123Column() As DataColumn
            Get
                Return Me.dcFiller123
            End Get
        End Property
        
        Public ReadOnly Property Filler124Column() As DataColumn
            Get
                Return Me.dcFiller124
            End Get
        End Property
        
        Public ReadOnly Property Filler125Column() As DataColumn
            Get
                Return Me.dcFiller125
            End Get
        End Property
        
        Public ReadOnly Property Filler126Column() As DataColumn
            Get
                Return Me.dcFiller126
            End Get
        End Property
        
        Public ReadOnly Property Filler127Column() As DataColumn
            Get
                Return Me.dcFiller127
            End Get
        End Property
        
        Public ReadOnly Property Filler128Column() As DataColumn
            Get
                Return Me.dcFiller128
            End Get
        End Property
        
        Public ReadOnly Property Filler129Column() As DataColumn
            Get
                Return Me.dcFiller129
            End Get
        End Property
        
        Public ReadOnly Property Filler130Column() As DataColumn
            Get
                Return Me.dcFiller130
            End Get
        End Property
        
        Public ReadOnly Property Filler131Column() As DataColumn
            Get
                Return Me.dcFiller131
            End Get
        End Property
        
        Public ReadOnly Property Filler132Column() As DataColumn
            Get
                Return Me.dcFiller132
            End Get
        End Property
        
        Public ReadOnly Property Filler133Column() As DataColumn
            Get
                Return Me.dcFiller133
            End Get
        End Property
        
        Public ReadOnly Property Filler134Column() As DataColumn
            Get
                Return Me.dcFiller134
            End Get
        End Property
        
        Public ReadOnly Property Filler135Column() As DataColumn
            Get
                Return Me.dcFiller135
            End Get
        End Property
        
        Public ReadOnly Property Filler136Column() As DataColumn
            Get
                Return Me.dcFiller136
            End Get
        End Property
        
        Public ReadOnly Property Filler137Column() As DataColumn
            Get
                Return Me.dcFiller137
            End Get
        End Property
        
        Public ReadOnly Property Filler107Column() As DataColumn
            Get
                Return Me.dcFiller107
            End Get
        End Property
        
        Public ReadOnly Property Filler004Column() As DataColumn
            Get
                Return Me.dcFiller004
            End Get
        End Property
        
        Public ReadOnly Property Filler005Column() As DataColumn
            Get
                Return Me.dcFiller005
            End Get
        End Property
        
        Public ReadOnly Property Filler022Column() As DataColumn
            Get
                Return Me.dcFiller022
            End Get
        End Property
        
        Public ReadOnly Property DatVarParColumn() As DataColumn
            Get
                Return Me.dcDatVarPar
            End Get
        End Property
        
        Public ReadOnly Property OraVarParColumn() As DataColumn
            Get
                Return Me.dcOraVarPar
            End Get
        End Property
        
        Public ReadOnly Property MatCIPAGColumn() As DataColumn
            Get
                Return Me.dcMatCIPAG
            End Get
        End Property
        
        Public ReadOnly Property CodCompColumn() As DataColumn
            Get
                Return Me.dcCodComp
            End Get
        End Property
        
        Public ReadOnly Property ProCCIAAColumn() As DataColumn
            Get
                Return Me.dcProCCIAA
            End Get
        End Property
        
        Public ReadOnly Property TipoConsZEROColumn() As DataColumn
            Get
                Return Me.dcTipoConsZERO
            End Get
        End Property
        
        Public ReadOnly Property TipoCons1000Column() As DataColumn
            Get
                Return Me.dcTipoCons1000
            End Get
        End Property
        
        Public ReadOnly Property DatFinValColumn() As DataColumn
            Get
                Return Me.dcDatFinVal
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVersColumn() As DataColumn
            Get
                Return Me.dcMailInviataVers
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVersNewColumn() As DataColumn
            Get
                Return Me.dcMailInviataVersNew
            End Get
        End Property
        
        Public ReadOnly Property F24SemplColumn() As DataColumn
            Get
                Return Me.dcF24Sempl
            End Get
        End Property
        
        Public ReadOnly Property CodiceFornitoreZEROColumn() As DataColumn
            Get
                Return Me.dcCodiceFornitoreZERO
            End Get
        End Property
        
        Public ReadOnly Property PredefinitoColumn() As DataColumn
            Get
                Return Me.dcPredefinito
            End Get
        End Property
        
        Public ReadOnly Property UnicoAddebitoColumn() As DataColumn
            Get
                Return Me.dcUnicoAddebito
            End Get
        End Property
        
        Public ReadOnly Property CodiceIBANColumn() As DataColumn
            Get
                Return Me.dcCodiceIBAN
            End Get
        End Property
        
        Public ReadOnly Property BarCod2Column() As DataColumn
            Get
                Return Me.dcBarCod2
            End Get
        End Property
        
        Public ReadOnly Property BarCod4Column() As DataColumn
            Get
                Return Me.dcBarCod4
            End Get
        End Property
        
        Public ReadOnly Property BarCod5Column() As DataColumn
            Get
                Return Me.dcBarCod5
            End Get
        End Property
        
        Public ReadOnly Property BarCod6Column() As DataColumn
            Get
                Return Me.dcBarCod6
            End Get
        End Property
        
        Public ReadOnly Property BarCod6_2Column() As DataColumn
            Get
                Return Me.dcBarCod6_2
            End Get
        End Property
        
        Public ReadOnly Property BarCod7Column() As DataColumn
            Get
                Return Me.dcBarCod7
            End Get
        End Property
        
        Public ReadOnly Property BarCod8Column() As DataColumn
            Get
                Return Me.dcBarCod8
            End Get
        End Property
        
        Public ReadOnly Property BarCod9Column() As DataColumn
            Get
                Return Me.dcBarCod9
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_StoricoColumn() As DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property AER_DatScaricamentoColumn() As DataColumn
            Get
                Return Me.dcAER_DatScaricamento
            End Get
        End Property
        
        Public ReadOnly Property AER_TotRuoliColumn() As DataColumn
            Get
                Return Me.dcAER_TotRuoli
            End Get
        End Property
        
        Public ReadOnly Property ProRit770Column() As DataColumn
            Get
                Return Me.dcProRit770
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _F24_088Row
            Get
                Return CType(Me.Rows(index),_F24_088Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _F24_088DataTable = CType(MyBase.Clone,_F24_088DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_F24_088Row() As _F24_088Row
            Return CType(Me.NewRow,_F24_088Row)
        End Function
        
        Public Sub Remove_F24_088Row(ByVal row As _F24_088Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_F24_088Row(ByVal row As _F24_088Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Overrides Protected Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _F24_088Row(builder)
        End Function
        
        Overrides Protected Function GetRowType() As System.Type
            Return GetType(_F24_088Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String) As _F24_088Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Storico}),_F24_088Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtF24_088 As _F24_088DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtF24_088 = CType(Me.Table,_F24_088DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.FLAGColumn), Me.dtF24_088.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.FLAGColumn), value, Me.dtF24_088.FLAGColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_005DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns a DataColumn owned by this table instance. Indexing a row
        ''' of another table with it, a clone of this one included, throws ArgumentException,
        ''' because a DataColumn belongs to one table only.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                ' The field is returned as stored, with no lookup in Columns and no null check. If
                ' it holds Nothing, the property returns Nothing, and passing that to a row
                ' indexer such as Me(column) throws ArgumentNullException instead of yielding a
                ' value.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' The DatVar row property reads this on every get and set. The row accessor therefore uses
        ''' whatever column object the field holds at that moment.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' The row accessors take ColumnName from this object instead of using a literal string.
        ''' Code that needs a column's name should take it the same way, so that a change to
        ''' ColumnName at run time is picked up without edits.
        ''' </summary>
        Public ReadOnly Property OldOraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOldOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FlagEdit on the row goes through this column object, as the other accessors do. Indexing
        ''' by DataColumn skips the name lookup that row("name") performs, so it is not affected by
        ''' how that lookup treats upper and lower case.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' FindByKey puts ChiavePadre at position 0 of its lookup array. Rows.Find compares that
        ''' array with PrimaryKey column by column, so this column has to be the first key column,
        ''' or lookups compare the wrong values and miss.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property KeyAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyAuto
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
        
        Public ReadOnly Property CodTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property
        
        Public ReadOnly Property NumOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumOrdine
            End Get
        End Property
        
        Public ReadOnly Property CodRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property
        
        Public ReadOnly Property CodInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodInps
            End Get
        End Property
        
        Public ReadOnly Property CodSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodSede
            End Get
        End Property
        
        Public ReadOnly Property CodPrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodPrg
            End Get
        End Property
        
        Public ReadOnly Property TipoVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoVer
            End Get
        End Property
        
        Public ReadOnly Property PerInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIns
            End Get
        End Property
        
        Public ReadOnly Property Filler014Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller014
            End Get
        End Property
        
        Public ReadOnly Property Filler015Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller015
            End Get
        End Property
        
        Public ReadOnly Property RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRata
            End Get
        End Property
        
        Public ReadOnly Property TotRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRate
            End Get
        End Property
        
        Public ReadOnly Property DebNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebNoComp
            End Get
        End Property
        
        Public ReadOnly Property DataRifRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRifRat
            End Get
        End Property
        
        Public ReadOnly Property NumVerRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerRat
            End Get
        End Property
        
        Public ReadOnly Property IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIniPer
            End Get
        End Property
        
        Public ReadOnly Property FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFinPer
            End Get
        End Property
        
        Public ReadOnly Property AnnotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property
        
        Public ReadOnly Property TipoTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoTrib
            End Get
        End Property
        
        Public ReadOnly Property Filler2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller2
            End Get
        End Property
        
        Public ReadOnly Property CodEnteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEnte
            End Get
        End Property
        
        Public ReadOnly Property FillerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller
            End Get
        End Property
        
        Public ReadOnly Property SedeInaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeIna
            End Get
        End Property
        
        Public ReadOnly Property Pos1InaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPos1Ina
            End Get
        End Property
        
        Public ReadOnly Property Pos2InaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPos2Ina
            End Get
        End Property
        
        Public ReadOnly Property NumInaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIna
            End Get
        End Property
        
        Public ReadOnly Property CodEnpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEnp
            End Get
        End Property
        
        Public ReadOnly Property SedeEnpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeEnp
            End Get
        End Property
        
        Public ReadOnly Property CodPosEnpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodPosEnp
            End Get
        End Property
        
        Public ReadOnly Property E_ImpDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_ImpDov
            End Get
        End Property
        
        Public ReadOnly Property E_ImpVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_ImpVer
            End Get
        End Property
        
        Public ReadOnly Property IniPerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIniPerImp
            End Get
        End Property
        
        Public ReadOnly Property FinPerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFinPerImp
            End Get
        End Property
        
        Public ReadOnly Property Calc_MatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_Matr
            End Get
        End Property
        
        Public ReadOnly Property NumOrdColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumOrdCol
            End Get
        End Property
        
        Public ReadOnly Property RataInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataInps
            End Get
        End Property
        
        Public ReadOnly Property FlagVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagVers
            End Get
        End Property
        
        Public ReadOnly Property FlagUniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagUni
            End Get
        End Property
        
        Public ReadOnly Property CodTribDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTribDiv
            End Get
        End Property
        
        Public ReadOnly Property TipoVerDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoVerDiv
            End Get
        End Property
        
        Public ReadOnly Property ImpDovDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDovDiv
            End Get
        End Property
        
        Public ReadOnly Property MaggDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggDiv
            End Get
        End Property
        
        Public ReadOnly Property ImpMagDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpMagDiv
            End Get
        End Property
        
        Public ReadOnly Property TotDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotDiv
            End Get
        End Property
        
        Public ReadOnly Property Filler001Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller001
            End Get
        End Property
        
        Public ReadOnly Property Filler002Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller002
            End Get
        End Property
        
        Public ReadOnly Property TotIntDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIntDiv
            End Get
        End Property
        
        Public ReadOnly Property TotDovDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotDovDiv
            End Get
        End Property
        
        Public ReadOnly Property SanzDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSanzDiv
            End Get
        End Property
        
        Public ReadOnly Property TotSanDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSanDiv
            End Get
        End Property
        
        Public ReadOnly Property CodTribSanDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTribSanDiv
            End Get
        End Property
        
        Public ReadOnly Property CodUffDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodUffDiv
            End Get
        End Property
        
        Public ReadOnly Property CodAttoDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAttoDiv
            End Get
        End Property
        
        Public ReadOnly Property MMInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMMIns
            End Get
        End Property
        
        Public ReadOnly Property RipAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipAltri
            End Get
        End Property
        
        Public ReadOnly Property Filler004Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller004
            End Get
        End Property
        
        Public ReadOnly Property Filler003Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller003
            End Get
        End Property
        
        Public ReadOnly Property PerVerIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerVerIni
            End Get
        End Property
        
        Public ReadOnly Property NumVerIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVerIni
            End Get
        End Property
        
        Public ReadOnly Property IntRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntRat
            End Get
        End Property
        
        Public ReadOnly Property TotIntRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIntRat
            End Get
        End Property
        
        Public ReadOnly Property SanzRavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSanzRav
            End Get
        End Property
        
        Public ReadOnly Property TotCompDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompDiv
            End Get
        End Property
        
        Public ReadOnly Property TotCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotComp
            End Get
        End Property
        
        Public ReadOnly Property TotMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotMagg
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2021Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2021
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2021Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2021
            End Get
        End Property
        
        Public ReadOnly Property Filler008Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller008
            End Get
        End Property
        
        Public ReadOnly Property Filler009Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller009
            End Get
        End Property
        
        Public ReadOnly Property CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        
        Public ReadOnly Property RavvedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvedimento
            End Get
        End Property
        
        Public ReadOnly Property NumImmVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumImmVar
            End Get
        End Property
        
        Public ReadOnly Property BarImmVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarImmVar
            End Get
        End Property
        
        Public ReadOnly Property ImpDetrIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDetrIci
            End Get
        End Property
        
        Public ReadOnly Property Filler010Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller010
            End Get
        End Property
        
        Public ReadOnly Property Filler011Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller011
            End Get
        End Property
        
        Public ReadOnly Property CodTribIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTribInt
            End Get
        End Property
        
        Public ReadOnly Property DatIntIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIntIni
            End Get
        End Property
        
        Public ReadOnly Property DatIntFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIntFin
            End Get
        End Property
        
        Public ReadOnly Property Filler005Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller005
            End Get
        End Property
        
        Public ReadOnly Property KeyAutoOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyAutoOrg
            End Get
        End Property
        
        Public ReadOnly Property KeyAutoRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyAutoRavv
            End Get
        End Property
        
        Public ReadOnly Property EseguitoRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEseguitoRavv
            End Get
        End Property
        
        Public ReadOnly Property PerRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerRavv
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property CodEnteAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEnteAcc
            End Get
        End Property
        
        Public ReadOnly Property SigProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSigProv
            End Get
        End Property
        
        Public ReadOnly Property CodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodID
            End Get
        End Property
        
        Public ReadOnly Property CodComAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComAdd
            End Get
        End Property
        
        Public ReadOnly Property RataDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataDiv
            End Get
        End Property
        
        Public ReadOnly Property EseguitaGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEseguitaGen
            End Get
        End Property
        
        Public ReadOnly Property TipoRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoRavv
            End Get
        End Property
        
        Public ReadOnly Property Filler012Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller012
            End Get
        End Property
        
        Public ReadOnly Property filler013Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcfiller013
            End Get
        End Property
        
        Public ReadOnly Property ImpComDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpComDiv
            End Get
        End Property
        
        Public ReadOnly Property MMIntDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMMIntDiv
            End Get
        End Property
        
        Public ReadOnly Property MMSanDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMMSanDiv
            End Get
        End Property
        
        Public ReadOnly Property RavSanIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavSanInt
            End Get
        End Property
        
        Public ReadOnly Property ImpVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpVersato
            End Get
        End Property
        
        Public ReadOnly Property SanzF23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSanzF23
            End Get
        End Property
        
        Public ReadOnly Property DebNoVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebNoVers
            End Get
        End Property
        
        Public ReadOnly Property FILLER019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFILLER019
            End Get
        End Property
        
        Public ReadOnly Property FILLER020Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFILLER020
            End Get
        End Property
        
        Public ReadOnly Property TrasProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasProc
            End Get
        End Property
        
        Public ReadOnly Property TrasArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasArc
            End Get
        End Property
        
        Public ReadOnly Property TrasDicOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasDicOld
            End Get
        End Property
        
        Public ReadOnly Property TrasProcAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasProcAnno
            End Get
        End Property
        
        Public ReadOnly Property SedeTAAEnpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeTAAEnp
            End Get
        End Property
        
        Public ReadOnly Property RegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property
        
        Public ReadOnly Property SedeInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeInps
            End Get
        End Property
        
        Public ReadOnly Property SedeInailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeInail
            End Get
        End Property
        
        Public ReadOnly Property RavvNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvNoComp
            End Get
        End Property
        
        Public ReadOnly Property Filler021Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller021
            End Get
        End Property
        
        Public ReadOnly Property Filler022Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller022
            End Get
        End Property
        
        Public ReadOnly Property TrasCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasCI
            End Get
        End Property
        
        Public ReadOnly Property Filler024Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller024
            End Get
        End Property
        
        Public ReadOnly Property Filler025Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller025
            End Get
        End Property
        
        Public ReadOnly Property NumRataAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRataAcc
            End Get
        End Property
        
        Public ReadOnly Property TotRateAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRateAcc
            End Get
        End Property
        
        Public ReadOnly Property IdOperazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIdOperazione
            End Get
        End Property
        
        Public ReadOnly Property TotRateDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRateDiv
            End Get
        End Property
        
        Public ReadOnly Property TrasIIAccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasIIAccRid
            End Get
        End Property
        
        Public ReadOnly Property FILLER016Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFILLER016
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2014
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2014
            End Get
        End Property
        
        Public ReadOnly Property FILLER017Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFILLER017
            End Get
        End Property
        
        Public ReadOnly Property FILLER018Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFILLER018
            End Get
        End Property
        
        Public ReadOnly Property DebCompPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebCompPA
            End Get
        End Property
        
        Public ReadOnly Property TrasAccontoTASIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasAccontoTASI
            End Get
        End Property
        
        Public ReadOnly Property TrasIMUTerDecretoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasIMUTerDecreto
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2015Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2015
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2015Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2015
            End Get
        End Property
        
        Public ReadOnly Property DatRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatRavv
            End Get
        End Property
        
        Public ReadOnly Property RavvPVCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvPVC
            End Get
        End Property
        
        Public ReadOnly Property TrasAccoIMIIMISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasAccoIMIIMIS
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2016Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2016
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2016Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2016
            End Get
        End Property
        
        Public ReadOnly Property CodiceZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodiceZFU
            End Get
        End Property
        
        Public ReadOnly Property NumPerZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumPerZFU
            End Get
        End Property
        
        Public ReadOnly Property CodFisZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisZFU
            End Get
        End Property
        
        Public ReadOnly Property DataVersamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataVersamento
            End Get
        End Property
        
        Public ReadOnly Property QuadroZFUIrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuadroZFUIrpef
            End Get
        End Property
        
        Public ReadOnly Property QuadroZFUIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuadroZFUIrap
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2017Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2017
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2017Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2017
            End Get
        End Property
        
        Public ReadOnly Property AnnoConsDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoConsDeb
            End Get
        End Property
        
        Public ReadOnly Property TrimConsDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrimConsDeb
            End Get
        End Property
        
        Public ReadOnly Property RataGenerataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataGenerata
            End Get
        End Property
        
        Public ReadOnly Property DebitoRavvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebitoRavv
            End Get
        End Property
        
        Public ReadOnly Property FrozenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFrozen
            End Get
        End Property
        
        Public ReadOnly Property DatPreIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPreInt
            End Get
        End Property
        
        Public ReadOnly Property TrasDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasDic
            End Get
        End Property
        
        Public ReadOnly Property EseguitoRavvZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEseguitoRavvZero
            End Get
        End Property
        
        Public ReadOnly Property PerRavvZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerRavvZero
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2018Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2018
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2018Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2018
            End Get
        End Property
        
        Public ReadOnly Property E_ImpDovLiqPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_ImpDovLiqP
            End Get
        End Property
        
        Public ReadOnly Property MetodoCalcIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMetodoCalcIva
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2019
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2019
            End Get
        End Property
        
        Public ReadOnly Property E_ImpDaVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_ImpDaVer
            End Get
        End Property
        
        Public ReadOnly Property NoRataProrogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoRataProroga
            End Get
        End Property
        
        Public ReadOnly Property PrRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrRata
            End Get
        End Property
        
        Public ReadOnly Property PrTotRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrTotRate
            End Get
        End Property
        
        Public ReadOnly Property Filler023Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller023
            End Get
        End Property
        
        Public ReadOnly Property RavvSanIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvSanInt
            End Get
        End Property
        
        Public ReadOnly Property PerSanIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerSanInt
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2020
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2020
            End Get
        End Property
        
        Public ReadOnly Property DebNo770Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebNo770
            End Get
        End Property
        
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNote
            End Get
        End Property
        
        Public ReadOnly Property IVACovid6099Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVACovid6099
            End Get
        End Property
        
        Public ReadOnly Property TrasAccoIMUProrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasAccoIMUPror
            End Get
        End Property
        
        Public ReadOnly Property RateCovid2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRateCovid2020
            End Get
        End Property
        
        Public ReadOnly Property CodTribPrecCOVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodTribPrecCOVID
            End Get
        End Property
        
        Public ReadOnly Property RegoCOVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegoCOVID
            End Get
        End Property
        
        Public ReadOnly Property RegoCOVIDIIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegoCOVIDIIAcc
            End Get
        End Property
        
        Public ReadOnly Property COVIDRistoriBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCOVIDRistoriBis
            End Get
        End Property
        
        Public ReadOnly Property Filler030Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller030
            End Get
        End Property
        
        Public ReadOnly Property ConguaglioIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConguaglioIMU
            End Get
        End Property
        
        Public ReadOnly Property Nota770COVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNota770COVID
            End Get
        End Property
        
        Public ReadOnly Property TrasAccoIMUPror21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasAccoIMUPror21
            End Get
        End Property
        
        Public ReadOnly Property TrasAccoIMIIMIS21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasAccoIMIIMIS21
            End Get
        End Property
        
        Public ReadOnly Property Tras760EPDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTras760EPDeb
            End Get
        End Property
        
        Public ReadOnly Property COVID1RataIVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCOVID1RataIVS
            End Get
        End Property
        
        Public ReadOnly Property SospCovidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSospCovid
            End Get
        End Property
        
        Public ReadOnly Property ImportoSospesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImportoSospeso
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2022Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2022
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2022Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2022
            End Get
        End Property
        
        Public ReadOnly Property FlagVersNoReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagVersNoRedd
            End Get
        End Property
        
        ''' <summary>
        ''' This is position 1 of the FindByKey array, passed as a String. Key parts compare as
        ''' values, so if this column holds strings, "7" and "07" are different keys and can sit in
        ''' two separate rows.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' This is position 2 of the FindByKey array, also passed as a String. Two rows that share
        ''' ChiavePadre, Sys_NumArc and Sys_Identity but differ here have distinct keys, so both can
        ''' be added without a ConstraintException.
        ''' </summary>
        Public ReadOnly Property Sys_StoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property
        
        ''' <summary>
        ''' This is position 3 of the FindByKey array and the only key part that FindByKey takes as
        ''' an Integer. With Option Strict Off, a String argument is converted implicitly, and a
        ''' non-numeric one such as "x" throws InvalidCastException before Find runs.
        ''' </summary>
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
        
        Public ReadOnly Property IntDiv2023Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2023
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2023Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2023
            End Get
        End Property
        
        Public ReadOnly Property RataSpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataSpe
            End Get
        End Property
        
        Public ReadOnly Property TotRateSpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRateSpe
            End Get
        End Property
        
        Public ReadOnly Property RataGenerataSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataGenerataSP
            End Get
        End Property
        
        Public ReadOnly Property RavvSpecialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvSpeciale
            End Get
        End Property
        
        Public ReadOnly Property ImpVers770Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpVers770
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2024Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2024
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2024Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2024
            End Get
        End Property
        
        Public ReadOnly Property RavvNewAttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvNewAtto
            End Get
        End Property
        
        Public ReadOnly Property RavvNewPrimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvNewPrima
            End Get
        End Property
        
        Public ReadOnly Property RavvNewDopoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRavvNewDopo
            End Get
        End Property
        
        Public ReadOnly Property RataRavv2018_2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataRavv2018_2019
            End Get
        End Property
        
        Public ReadOnly Property RataRavvS2018_2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRataRavvS2018_2019
            End Get
        End Property
        
        Public ReadOnly Property IntDiv2025Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntDiv2025
            End Get
        End Property
        
        Public ReadOnly Property GiorniDiv2025Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGiorniDiv2025
            End Get
        End Property
        
        Public ReadOnly Property CodFisCoobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisCoob
            End Get
        End Property
        
        Public ReadOnly Property CodIdCoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodIdCood
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable has no Count of its own. This gives the typed table a size to pair with Item
        ''' in index loops that run from 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every entry in Rows, including rows marked Deleted that have not yet
                ' been accepted. Rows from New_F24_005Row are not counted until they are added.
                ' With two live rows and one deleted, unaccepted row, the result is 3.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Because this property is Default, VB code can write tbl(i) for tbl.Item(i). In a loop
        ''' that calls Remove_F24_005Row, every later row moves down one index, so stepping forward
        ''' skips rows, while looping from Count - 1 down to 0 does not. Delete leaves an Unchanged
        ''' or Modified row in place, but it removes a row that was Added since the last
        ''' AcceptChanges at once.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_005Row
            Get
                ' The row collection throws IndexOutOfRangeException for any index outside 0 to
                ' Count - 1. The returned row may be in the Deleted state, in which case reading
                ' its fields throws.
                Return CType(Me.Rows(index),_F24_005Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The copy gets this table's columns and constraints but no rows. To carry rows over, use
        ''' Copy or import each row into the clone afterwards.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The CType throws InvalidCastException if the base clone returns an instance of any
            ' other type. Whatever builds the copy must produce this table type for Clone to
            ' succeed.
            Dim cln As _F24_005DataTable = CType(MyBase.Clone,_F24_005DataTable)
            ' Every column property reads a dc field of the instance it is called on. Any setup of
            ' those fields therefore has to run on the clone itself, which is why InitVars is
            ' called on cln and not on Me.
            cln.InitVars
            ' The return type stays DataTable to match the base method, so callers who want the
            ' typed members cast back to _F24_005DataTable. That cast succeeds because the CType
            ' above has already checked the type.
            Return cln
        End Function
        
        ''' <summary>
        ''' Each call yields a fresh row. A row that is never added is simply dropped and leaves no
        ''' change in the table, its Count or its pending changes.
        ''' </summary>
        Public Function New_F24_005Row() As _F24_005Row
            ' NewRow returns a detached row with column defaults filled in. Until Add_F24_005Row
            ' is called it is not in Rows, not counted and not found by FindByKey. Its key fields
            ' must be set before adding, or the constraint checks in Add fail.
            Return CType(Me.NewRow,_F24_005Row)
        End Function
        
        ''' <summary>
        ''' Passing Nothing, or a row that is not in this table, makes Rows.Remove throw. After
        ''' removal the row is Detached and can be added again with Add_F24_005Row.
        ''' </summary>
        Public Sub Remove_F24_005Row(ByVal row As _F24_005Row)
            ' Rows.Remove drops the row and its change state at once, the same as Delete followed
            ' by AcceptChanges. A later adapter update therefore sees no deletion for it. Calling
            ' Delete on the row keeps the removal as a pending change instead.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The parameter type admits only _F24_005Row at compile time. A row from another instance
        ''' of this table type still compiles, then fails at run time with the ArgumentException
        ''' described below.
        ''' </summary>
        Public Sub Add_F24_005Row(ByVal row As _F24_005Row)
            ' When constraints are enforced, Add checks them at this point. A key equal to an
            ' existing row's key throws ConstraintException, and a null in a column that disallows
            ' nulls throws NoNullAllowedException. Adding a row that already belongs to this or
            ' another table throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Implementing IEnumerable lets For Each run over the table itself. Declaring the loop
        ''' variable As _F24_005Row makes VB convert each element, and that conversion throws only
        ''' if a row of some other type is met.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields every row as DataRow, rows in the Deleted state included, and
            ' each one needs a cast to _F24_005Row. Adding or removing rows during the loop throws
            ' InvalidOperationException at the next step.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' This must keep naming the same class as GetRowType. The casts in Item, New_F24_005Row,
        ''' FindByKey and the Select arrays all rest on the two agreeing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, whether from NewRow, LoadDataRow, Load or an adapter
            ' fill, is built here. That is what lets Item, New_F24_005Row and FindByKey cast to
            ' _F24_005Row without a type check.
            Return New _F24_005Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            ' DataTable uses this type when it builds row arrays. That is why the arrays returned
            ' by Select and GetErrors can be cast to _F24_005Row().
            Return GetType(_F24_005Row)
        End Function
        
        ''' <summary>
        ''' ChiavePadre, Sys_NumArc and Sys_Storico arrive as String, and Sys_Identity arrives as
        ''' Integer, boxed into the Object array below. For example, FindByKey("P1", "7", "0", 3)
        ''' builds {"P1", "7", "0", 3} and returns the one row that holds all four values, or
        ''' Nothing if none does.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String, ByVal Sys_Identity As Integer) As _F24_005Row
            ' Rows.Find throws MissingPrimaryKeyException if the table has no PrimaryKey. It
            ' matches values by position, so this array must follow the PrimaryKey column order. A
            ' value count that differs from the number of key columns throws ArgumentException.
            ' When no row matches, Find returns Nothing and CType passes it through, so callers
            ' must test for Nothing. String parts of the key compare according to the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity}),_F24_005Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every typed accessor below reads its column through dtF24_005, so no accessor works
        ''' until this constructor has stored it. The cast cannot fail for rows built by
        ''' NewRowFromBuilder, since only this table type runs that override.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table when the base constructor
            ' returns, so Me.Table is set here. A DataRow never changes table, so this cached
            ' reference stays valid for the row's whole life. The constructor is Friend, so rows
            ' reach callers through NewRowFromBuilder rather than New.
            Me.dtF24_005 = CType(Me.Table,_F24_005DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                ' Me(column) reads the default row version before GetFieldString runs. On a row in
                ' the Deleted state that read throws DeletedRowInaccessibleException, so callers
                ' must check RowState before reading. This applies to rows met while enumerating
                ' or indexing.
                Return Me.GetFieldString(Me(Me.dtF24_005.FLAGColumn), Me.dtF24_005.FLAGColumn.ColumnName)
            End Get
            Set
                ' The current cell value, not the column, is passed as the first argument. If
                ' SetField declares that parameter ByRef, VB copies the value back into the cell
                ' through the default property after the call returns. In that case the write
                ' happens even though this line never assigns to the row.
                Me.SetField(Me(Me.dtF24_005.FLAGColumn), value, Me.dtF24_005.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                ' The column is reached through the cached dtF24_005, which saves a Me.Table cast
                ' on each access. On a detached row from New_F24_005Row the cell still reads, and
                ' it holds DBNull.Value when the column has no DefaultValue. How that maps to a
                ' String is left to GetFieldString.
                Return Me.GetFieldString(Me(Me.dtF24_005.DatVarColumn), Me.dtF24_005.DatVarColumn.ColumnName)
            End Get
            Set
                ' Whenever the cell is written, the DataColumn rules apply. A read-only column
                ' throws ReadOnlyException on a row already in the table, a string longer than a
                ' set MaxLength throws ArgumentException, and ColumnChanging and ColumnChanged
                ' handlers run around the write.
                Me.SetField(Me(Me.dtF24_005.DatVarColumn), value, Me.dtF24_005.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OldOraVar() As String
            Get
                ' Between BeginEdit and EndEdit the default version is the proposed one, so this
                ' getter returns the value written during the edit. CancelEdit drops it, and the
                ' getter goes back to the value held before the edit.
                Return Me.GetFieldString(Me(Me.dtF24_005.OldOraVarColumn), Me.dtF24_005.OldOraVarColumn.ColumnName)
            End Get
            Set
                ' After a write, an Unchanged row becomes Modified, while an Added row stays
                ' Added. AcceptChanges or an adapter update is needed before the new value counts
                ' as the row's original.
                Me.SetField(Me(Me.dtF24_005.OldOraVarColumn), value, Me.dtF24_005.OldOraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                ' This always reads the default version. To see the loaded value, read the row
                ' indexer with DataRowVersion.Original, which exists for Unchanged, Modified and
                ' Deleted rows but throws VersionNotFoundException on an Added or detached row.
                Return Me.GetFieldString(Me(Me.dtF24_005.FlagEditColumn), Me.dtF24_005.FlagEditColumn.ColumnName)
            End Get
            Set
                ' Once the cell is written, HasChanges on the owning DataSet turns True.
                ' RejectChanges then restores the value held at the last AcceptChanges, or it
                ' removes the row entirely if the row was Added.
                Me.SetField(Me(Me.dtF24_005.FlagEditColumn), value, Me.dtF24_005.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                ' For a row fetched with FindByKey this returns the stored value, not the argument
                ' passed. With CaseSensitive False, FindByKey("abc", ...) can return a row whose
                ' ChiavePadre reads "ABC".
                Return Me.GetFieldString(Me(Me.dtF24_005.ChiavePadreColumn), Me.dtF24_005.ChiavePadreColumn.ColumnName)
            End Get
            Set
                ' If this column is part of the table's primary key and constraints are enforced,
                ' assigning a value that gives the row the same key as another row throws
                ' ConstraintException. The row also moves to that new key for FindByKey lookups.
                Me.SetField(Me(Me.dtF24_005.ChiavePadreColumn), value, Me.dtF24_005.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

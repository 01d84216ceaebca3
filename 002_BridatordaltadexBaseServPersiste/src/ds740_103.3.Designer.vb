Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_103DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Column"
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return MyBase.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return MyBase.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return MyBase.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return MyBase.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return MyBase.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return MyBase.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return MyBase.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return MyBase.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return MyBase.dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return MyBase.dcDenom1
            End Get
        End Property

        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return MyBase.dcFisEst
            End Get
        End Property

        Public ReadOnly Property DatTermColumn() As DataColumn
            Get
                Return MyBase.dcDatTerm
            End Get
        End Property

        Public ReadOnly Property CodComLegColumn() As DataColumn
            Get
                Return MyBase.dcCodComLeg
            End Get
        End Property

        Public ReadOnly Property ComLegColumn() As DataColumn
            Get
                Return MyBase.dcComLeg
            End Get
        End Property

        Public ReadOnly Property ProLegColumn() As DataColumn
            Get
                Return MyBase.dcProLeg
            End Get
        End Property

        Public ReadOnly Property CapLegColumn() As DataColumn
            Get
                Return MyBase.dcCapLeg
            End Get
        End Property

        Public ReadOnly Property IndLegColumn() As DataColumn
            Get
                Return MyBase.dcIndLeg
            End Get
        End Property

        Public ReadOnly Property CodEstLegColumn() As DataColumn
            Get
                Return MyBase.dcCodEstLeg
            End Get
        End Property

        Public ReadOnly Property CodComStaColumn() As DataColumn
            Get
                Return MyBase.dcCodComSta
            End Get
        End Property

        Public ReadOnly Property ComStaColumn() As DataColumn
            Get
                Return MyBase.dcComSta
            End Get
        End Property

        Public ReadOnly Property ProStaColumn() As DataColumn
            Get
                Return MyBase.dcProSta
            End Get
        End Property

        Public ReadOnly Property CapStaColumn() As DataColumn
            Get
                Return MyBase.dcCapSta
            End Get
        End Property

        Public ReadOnly Property IndStaColumn() As DataColumn
            Get
                Return MyBase.dcIndSta
            End Get
        End Property

        Public ReadOnly Property MonitoraggioColumn() As DataColumn
            Get
                Return MyBase.dcMonitoraggio
            End Get
        End Property

        Public ReadOnly Property Art167Column() As DataColumn
            Get
                Return MyBase.dcArt167
            End Get
        End Property

        Public ReadOnly Property Art168TerColumn() As DataColumn
            Get
                Return MyBase.dcArt168Ter
            End Get
        End Property

        Public ReadOnly Property Art167_4terColumn() As DataColumn
            Get
                Return MyBase.dcArt167_4ter
            End Get
        End Property

        Public ReadOnly Property OICRColumn() As DataColumn
            Get
                Return MyBase.dcOICR
            End Get
        End Property

        Public ReadOnly Property CFCColumn() As DataColumn
            Get
                Return MyBase.dcCFC
            End Get
        End Property

        Public ReadOnly Property CodEstStaColumn() As DataColumn
            Get
                Return MyBase.dcCodEstSta
            End Get
        End Property

        Public ReadOnly Property TipContColumn() As DataColumn
            Get
                Return MyBase.dcTipCont
            End Get
        End Property

        Public ReadOnly Property ContIndColumn() As DataColumn
            Get
                Return MyBase.dcContInd
            End Get
        End Property

        Public ReadOnly Property NumProgrColumn() As DataColumn
            Get
                Return MyBase.dcNumProgr
            End Get
        End Property

        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return MyBase.dcCodFisCont
            End Get
        End Property

        Public ReadOnly Property FC2Column() As DataColumn
            Get
                Return MyBase.dcFC2
            End Get
        End Property

        Public ReadOnly Property FC3Column() As DataColumn
            Get
                Return MyBase.dcFC3
            End Get
        End Property

        Public ReadOnly Property FC4Column() As DataColumn
            Get
                Return MyBase.dcFC4
            End Get
        End Property

        Public ReadOnly Property FC5Column() As DataColumn
            Get
                Return MyBase.dcFC5
            End Get
        End Property

        Public ReadOnly Property FC6DiversiColumn() As DataColumn
            Get
                Return MyBase.dcFC6Diversi
            End Get
        End Property

        Public ReadOnly Property FC6c1Column() As DataColumn
            Get
                Return MyBase.dcFC6c1
            End Get
        End Property

        Public ReadOnly Property FC6c2Column() As DataColumn
            Get
                Return MyBase.dcFC6c2
            End Get
        End Property

        Public ReadOnly Property FC7Column() As DataColumn
            Get
                Return MyBase.dcFC7
            End Get
        End Property

        Public ReadOnly Property FC8Column() As DataColumn
            Get
                Return MyBase.dcFC8
            End Get
        End Property

        Public ReadOnly Property FC9Column() As DataColumn
            Get
                Return MyBase.dcFC9
            End Get
        End Property

        Public ReadOnly Property FC10NegColumn() As DataColumn
            Get
                Return MyBase.dcFC10Neg
            End Get
        End Property

        Public ReadOnly Property FC10Column() As DataColumn
            Get
                Return MyBase.dcFC10
            End Get
        End Property

        Public ReadOnly Property FC11Column() As DataColumn
            Get
                Return MyBase.dcFC11
            End Get
        End Property

        Public ReadOnly Property FC12AltriAmmColumn() As DataColumn
            Get
                Return MyBase.dcFC12AltriAmm
            End Get
        End Property

        Public ReadOnly Property FC12c1Column() As DataColumn
            Get
                Return MyBase.dcFC12c1
            End Get
        End Property

        Public ReadOnly Property FC12c2Column() As DataColumn
            Get
                Return MyBase.dcFC12c2
            End Get
        End Property

        Public ReadOnly Property FC12c3Column() As DataColumn
            Get
                Return MyBase.dcFC12c3
            End Get
        End Property

        Public ReadOnly Property FC13Column() As DataColumn
            Get
                Return MyBase.dcFC13
            End Get
        End Property

        Public ReadOnly Property FC14AltreSvaColumn() As DataColumn
            Get
                Return MyBase.dcFC14AltreSva
            End Get
        End Property

        Public ReadOnly Property FC14Art105Column() As DataColumn
            Get
                Return MyBase.dcFC14Art105
            End Get
        End Property

        Public ReadOnly Property FC14Art106Column() As DataColumn
            Get
                Return MyBase.dcFC14Art106
            End Get
        End Property

        Public ReadOnly Property FC14Column() As DataColumn
            Get
                Return MyBase.dcFC14
            End Get
        End Property

        Public ReadOnly Property FC15DiCuiColumn() As DataColumn
            Get
                Return MyBase.dcFC15DiCui
            End Get
        End Property

        Public ReadOnly Property FC15Column() As DataColumn
            Get
                Return MyBase.dcFC15
            End Get
        End Property

        Public ReadOnly Property FC16AltreSpColumn() As DataColumn
            Get
                Return MyBase.dcFC16AltreSp
            End Get
        End Property

        Public ReadOnly Property FC16c1Column() As DataColumn
            Get
                Return MyBase.dcFC16c1
            End Get
        End Property

        Public ReadOnly Property FC16c2Column() As DataColumn
            Get
                Return MyBase.dcFC16c2
            End Get
        End Property

        Public ReadOnly Property FC16Column() As DataColumn
            Get
                Return MyBase.dcFC16
            End Get
        End Property

        Public ReadOnly Property FC17Column() As DataColumn
            Get
                Return MyBase.dcFC17
            End Get
        End Property

        Public ReadOnly Property FC18Column() As DataColumn
            Get
                Return MyBase.dcFC18
            End Get
        End Property

        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod01
            End Get
        End Property

        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal01
            End Get
        End Property

        Public ReadOnly Property VarAumCod02Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod02
            End Get
        End Property

        Public ReadOnly Property VarAumVal02Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal02
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property VarAumVal03Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal03
            End Get
        End Property

        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod04
            End Get
        End Property

        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal04
            End Get
        End Property

        Public ReadOnly Property VarAumCod05Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod05
            End Get
        End Property

        Public ReadOnly Property VarAumVal05Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal05
            End Get
        End Property

        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod06
            End Get
        End Property

        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal06
            End Get
        End Property

        Public ReadOnly Property VarAumCod07Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod07
            End Get
        End Property

        Public ReadOnly Property VarAumVal07Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal07
            End Get
        End Property

        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property VarAumVal08Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal08
            End Get
        End Property

        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property VarAumVal09Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal09
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property VarAumVal10Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal10
            End Get
        End Property

        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property VarAumVal11Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal11
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal12
            End Get
        End Property

        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod13
            End Get
        End Property

        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal13
            End Get
        End Property

        Public ReadOnly Property VarAumCod14Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod14
            End Get
        End Property

        Public ReadOnly Property VarAumVal14Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal14
            End Get
        End Property

        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod15
            End Get
        End Property

        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal15
            End Get
        End Property

        Public ReadOnly Property VarAumCod16Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod16
            End Get
        End Property

        Public ReadOnly Property VarAumVal16Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal16
            End Get
        End Property

        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod17
            End Get
        End Property

        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal17
            End Get
        End Property

        Public ReadOnly Property VarAumCod18Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod18
            End Get
        End Property

        Public ReadOnly Property VarAumVal18Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal18
            End Get
        End Property

        Public ReadOnly Property VarAumCod19Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod19
            End Get
        End Property

        Public ReadOnly Property VarAumVal19Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal19
            End Get
        End Property

        Public ReadOnly Property VarAumCod20Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod20
            End Get
        End Property

        Public ReadOnly Property VarAumVal20Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal20
            End Get
        End Property

        Public ReadOnly Property VarAumCod21Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod21
            End Get
        End Property

        Public ReadOnly Property VarAumVal21Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal21
            End Get
        End Property

        Public ReadOnly Property VarAumCod22Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod22
            End Get
        End Property

        Public ReadOnly Property VarAumVal22Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal22
            End Get
        End Property

        Public ReadOnly Property VarAumCod23Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod23
            End Get
        End Property

        Public ReadOnly Property VarAumVal23Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal23
            End Get
        End Property

        Public ReadOnly Property VarAumCod24Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod24
            End Get
        End Property

        Public ReadOnly Property VarAumVal24Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal24
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal25
            End Get
        End Property

        Public ReadOnly Property VarAumCod26Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod26
            End Get
        End Property

        Public ReadOnly Property VarAumVal26Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal26
            End Get
        End Property

        Public ReadOnly Property VarAumCod27Column() As DataColumn
            Get
                Return MyBase.dcVarAumCod27
            End Get
        End Property

        Public ReadOnly Property VarAumVal27Column() As DataColumn
            Get
                Return MyBase.dcVarAumVal27
            End Get
        End Property

        Public ReadOnly Property FC20Column() As DataColumn
            Get
                Return MyBase.dcFC20
            End Get
        End Property

        Public ReadOnly Property FC21Column() As DataColumn
            Get
                Return MyBase.dcFC21
            End Get
        End Property

        Public ReadOnly Property FC22Column() As DataColumn
            Get
                Return MyBase.dcFC22
            End Get
        End Property

        Public ReadOnly Property FC23Column() As DataColumn
            Get
                Return MyBase.dcFC23
            End Get
        End Property

        Public ReadOnly Property FC24AltreSpColumn() As DataColumn
            Get
                Return MyBase.dcFC24AltreSp
            End Get
        End Property

        Public ReadOnly Property FC24c1Column() As DataColumn
            Get
                Return MyBase.dcFC24c1
            End Get
        End Property

        Public ReadOnly Property FC24c2Column() As DataColumn
            Get
                Return MyBase.dcFC24c2
            End Get
        End Property

        Public ReadOnly Property FC24Column() As DataColumn
            Get
                Return MyBase.dcFC24
            End Get
        End Property

        Public ReadOnly Property FC25Column() As DataColumn
            Get
                Return MyBase.dcFC25
            End Get
        End Property

        Public ReadOnly Property FC26c1Column() As DataColumn
            Get
                Return MyBase.dcFC26c1
            End Get
        End Property

        Public ReadOnly Property FC26Column() As DataColumn
            Get
                Return MyBase.dcFC26
            End Get
        End Property

        Public ReadOnly Property FC27c1Column() As DataColumn
            Get
                Return MyBase.dcFC27c1
            End Get
        End Property

        Public ReadOnly Property FC27c2Column() As DataColumn
            Get
                Return MyBase.dcFC27c2
            End Get
        End Property

        Public ReadOnly Property FC27Column() As DataColumn
            Get
                Return MyBase.dcFC27
            End Get
        End Property

        Public ReadOnly Property FC28Column() As DataColumn
            Get
                Return MyBase.dcFC28
            End Get
        End Property

        Public ReadOnly Property FC29Column() As DataColumn
            Get
                Return MyBase.dcFC29
            End Get
        End Property

        Public ReadOnly Property VarDimCod01Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod01
            End Get
        End Property

        Public ReadOnly Property VarDimVal01Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal01
            End Get
        End Property

        Public ReadOnly Property VarDimCod02Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod02
            End Get
        End Property

        Public ReadOnly Property VarDimVal02Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal02
            End Get
        End Property

        Public ReadOnly Property VarDimCod03Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod03
            End Get
        End Property

        Public ReadOnly Property VarDimVal03Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal03
            End Get
        End Property

        Public ReadOnly Property VarDimCod04Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod04
            End Get
        End Property

        Public ReadOnly Property VarDimVal04Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal04
            End Get
        End Property

        Public ReadOnly Property VarDimCod05Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod05
            End Get
        End Property

        Public ReadOnly Property VarDimVal05Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal05
            End Get
        End Property

        Public ReadOnly Property VarDimCod06Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod06
            End Get
        End Property

        Public ReadOnly Property VarDimVal06Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal06
            End Get
        End Property

        Public ReadOnly Property VarDimCod07Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod07
            End Get
        End Property

        Public ReadOnly Property VarDimVal07Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal07
            End Get
        End Property

        Public ReadOnly Property VarDimCod08Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod08
            End Get
        End Property

        Public ReadOnly Property VarDimVal08Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal08
            End Get
        End Property

        Public ReadOnly Property VarDimCod09Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod09
            End Get
        End Property

        Public ReadOnly Property VarDimVal09Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal09
            End Get
        End Property

        Public ReadOnly Property VarDimCod10Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod10
            End Get
        End Property

        Public ReadOnly Property VarDimVal10Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal10
            End Get
        End Property

        Public ReadOnly Property VarDimCod11Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod11
            End Get
        End Property

        Public ReadOnly Property VarDimVal11Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal11
            End Get
        End Property

        Public ReadOnly Property VarDimCod12Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod12
            End Get
        End Property

        Public ReadOnly Property VarDimVal12Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal12
            End Get
        End Property

        Public ReadOnly Property VarDimCod13Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod13
            End Get
        End Property

        Public ReadOnly Property VarDimVal13Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal13
            End Get
        End Property

        Public ReadOnly Property VarDimCod14Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod14
            End Get
        End Property

        Public ReadOnly Property VarDimVal14Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal14
            End Get
        End Property

        Public ReadOnly Property VarDimCod15Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod15
            End Get
        End Property

        Public ReadOnly Property VarDimVal15Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal15
            End Get
        End Property

        Public ReadOnly Property VarDimCod16Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod16
            End Get
        End Property

        Public ReadOnly Property VarDimVal16Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal16
            End Get
        End Property

        Public ReadOnly Property VarDimCod17Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod17
            End Get
        End Property

        Public ReadOnly Property VarDimVal17Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal17
            End Get
        End Property

        Public ReadOnly Property VarDimCod18Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod18
            End Get
        End Property

        Public ReadOnly Property VarDimVal18Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal18
            End Get
        End Property

        Public ReadOnly Property VarDimCod19Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod19
            End Get
        End Property

        Public ReadOnly Property VarDimVal19Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal19
            End Get
        End Property

        Public ReadOnly Property VarDimCod20Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod20
            End Get
        End Property

        Public ReadOnly Property VarDimVal20Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal20
            End Get
        End Property

        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod21
            End Get
        End Property

        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal21
            End Get
        End Property

        Public ReadOnly Property VarDimCod22Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod22
            End Get
        End Property

        Public ReadOnly Property VarDimVal22Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal22
            End Get
        End Property

        Public ReadOnly Property VarDimCod23Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod23
            End Get
        End Property

        Public ReadOnly Property VarDimVal23Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal23
            End Get
        End Property

        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod24
            End Get
        End Property

        Public ReadOnly Property VarDimVal24Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal24
            End Get
        End Property

        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod25
            End Get
        End Property

        Public ReadOnly Property VarDimVal25Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal25
            End Get
        End Property

        Public ReadOnly Property VarDimCod26Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod26
            End Get
        End Property

        Public ReadOnly Property VarDimVal26Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal26
            End Get
        End Property

        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                Return MyBase.dcVarDimCod27
            End Get
        End Property

        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                Return MyBase.dcVarDimVal27
            End Get
        End Property

        Public ReadOnly Property FC31Column() As DataColumn
            Get
                Return MyBase.dcFC31
            End Get
        End Property

        Public ReadOnly Property FC32Column() As DataColumn
            Get
                Return MyBase.dcFC32
            End Get
        End Property

        Public ReadOnly Property FC33Column() As DataColumn
            Get
                Return MyBase.dcFC33
            End Get
        End Property

        Public ReadOnly Property FC34Column() As DataColumn
            Get
                Return MyBase.dcFC34
            End Get
        End Property

        Public ReadOnly Property FC35Column() As DataColumn
            Get
                Return MyBase.dcFC35
            End Get
        End Property

        Public ReadOnly Property FC36PerdLimColumn() As DataColumn
            Get
                Return MyBase.dcFC36PerdLim
            End Get
        End Property

        Public ReadOnly Property FC36PerdPienaColumn() As DataColumn
            Get
                Return MyBase.dcFC36PerdPiena
            End Get
        End Property

        Public ReadOnly Property FC36Column() As DataColumn
            Get
                Return MyBase.dcFC36
            End Get
        End Property

        Public ReadOnly Property FC37Column() As DataColumn
            Get
                Return MyBase.dcFC37
            End Get
        End Property

        Public ReadOnly Property FC38PerdColumn() As DataColumn
            Get
                Return MyBase.dcFC38Perd
            End Get
        End Property

        Public ReadOnly Property FC38Column() As DataColumn
            Get
                Return MyBase.dcFC38
            End Get
        End Property

        Public ReadOnly Property FC39Column() As DataColumn
            Get
                Return MyBase.dcFC39
            End Get
        End Property

        Public ReadOnly Property CalcPerdColumn() As DataColumn
            Get
                Return MyBase.dcCalcPerd
            End Get
        End Property

        Public ReadOnly Property PerdMisLimColumn() As DataColumn
            Get
                Return MyBase.dcPerdMisLim
            End Get
        End Property

        Public ReadOnly Property PerdMisPienaColumn() As DataColumn
            Get
                Return MyBase.dcPerdMisPiena
            End Get
        End Property

        Public ReadOnly Property FC40c1Column() As DataColumn
            Get
                Return MyBase.dcFC40c1
            End Get
        End Property

        Public ReadOnly Property FC40c2Column() As DataColumn
            Get
                Return MyBase.dcFC40c2
            End Get
        End Property

        Public ReadOnly Property FC41c1Column() As DataColumn
            Get
                Return MyBase.dcFC41c1
            End Get
        End Property

        Public ReadOnly Property FC41c2Column() As DataColumn
            Get
                Return MyBase.dcFC41c2
            End Get
        End Property

        Public ReadOnly Property FC71c1Column() As DataColumn
            Get
                Return MyBase.dcFC71c1
            End Get
        End Property

        Public ReadOnly Property FC71c2Column() As DataColumn
            Get
                Return MyBase.dcFC71c2
            End Get
        End Property

        Public ReadOnly Property FC71c3Column() As DataColumn
            Get
                Return MyBase.dcFC71c3
            End Get
        End Property

        Public ReadOnly Property FC71c4Column() As DataColumn
            Get
                Return MyBase.dcFC71c4
            End Get
        End Property

        Public ReadOnly Property FC71c5Column() As DataColumn
            Get
                Return MyBase.dcFC71c5
            End Get
        End Property

        Public ReadOnly Property FC71c6Column() As DataColumn
            Get
                Return MyBase.dcFC71c6
            End Get
        End Property

        Public ReadOnly Property FC72c1Column() As DataColumn
            Get
                Return MyBase.dcFC72c1
            End Get
        End Property

        Public ReadOnly Property FC72c2Column() As DataColumn
            Get
                Return MyBase.dcFC72c2
            End Get
        End Property

        Public ReadOnly Property FC72c3Column() As DataColumn
            Get
                Return MyBase.dcFC72c3
            End Get
        End Property

        Public ReadOnly Property FC72c4Column() As DataColumn
            Get
                Return MyBase.dcFC72c4
            End Get
        End Property

        Public ReadOnly Property FC72c5Column() As DataColumn
            Get
                Return MyBase.dcFC72c5
            End Get
        End Property

        Public ReadOnly Property FC72c6Column() As DataColumn
            Get
                Return MyBase.dcFC72c6
            End Get
        End Property

        Public ReadOnly Property FC72c7Column() As DataColumn
            Get
                Return MyBase.dcFC72c7
            End Get
        End Property

        Public ReadOnly Property FC73Column() As DataColumn
            Get
                Return MyBase.dcFC73
            End Get
        End Property

        Public ReadOnly Property FC74c1Column() As DataColumn
            Get
                Return MyBase.dcFC74c1
            End Get
        End Property

        Public ReadOnly Property FC74c2Column() As DataColumn
            Get
                Return MyBase.dcFC74c2
            End Get
        End Property

        Public ReadOnly Property FC75c1Column() As DataColumn
            Get
                Return MyBase.dcFC75c1
            End Get
        End Property

        Public ReadOnly Property FC75c2Column() As DataColumn
            Get
                Return MyBase.dcFC75c2
            End Get
        End Property

        Public ReadOnly Property FC75c3Column() As DataColumn
            Get
                Return MyBase.dcFC75c3
            End Get
        End Property

        Public ReadOnly Property FC75c4Column() As DataColumn
            Get
                Return MyBase.dcFC75c4
            End Get
        End Property

        Public ReadOnly Property BarrConfAColumn() As DataColumn
            Get
                Return MyBase.dcBarrConfA
            End Get
        End Property

        Public ReadOnly Property BarrCongruiAColumn() As DataColumn
            Get
                Return MyBase.dcBarrCongruiA
            End Get
        End Property

        Public ReadOnly Property DatPeriziaAColumn() As DataColumn
            Get
                Return MyBase.dcDatPeriziaA
            End Get
        End Property

        Public ReadOnly Property CognomeAttAColumn() As DataColumn
            Get
                Return MyBase.dcCognomeAttA
            End Get
        End Property

        Public ReadOnly Property NomeAttAColumn() As DataColumn
            Get
                Return MyBase.dcNomeAttA
            End Get
        End Property

        Public ReadOnly Property CodFisAttAColumn() As DataColumn
            Get
                Return MyBase.dcCodFisAttA
            End Get
        End Property

        Public ReadOnly Property NumFCFiglioColumn() As DataColumn
            Get
                Return MyBase.dcNumFCFiglio
            End Get
        End Property

        Public ReadOnly Property FC73c1Column() As DataColumn
            Get
                Return MyBase.dcFC73c1
            End Get
        End Property

        Public ReadOnly Property FC73c2Column() As DataColumn
            Get
                Return MyBase.dcFC73c2
            End Get
        End Property

        Public ReadOnly Property FC73c3Column() As DataColumn
            Get
                Return MyBase.dcFC73c3
            End Get
        End Property

        Public ReadOnly Property FC73c4Column() As DataColumn
            Get
                Return MyBase.dcFC73c4
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return MyBase.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return MyBase.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return MyBase.dcSys_NumDic
            End Get
        End Property


#End Region

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_103Row
            Get
                Return CType(Me.Rows(index), _740_103Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_103DataTable = CType(MyBase.Clone, _740_103DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_103Row() As _740_103Row
            Return CType(Me.NewRow, _740_103Row)
        End Function

        Public Sub Remove_740_103Row(ByVal row As _740_103Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_103Row(ByVal row As _740_103Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_103Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_103Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_103Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_103Row)
        End Function

    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_103 As _740_103DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_103 = CType(Me.Table, _740_103DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(Me.dt740_103.FLAGColumn), Me.dt740_103.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_103.FLAGColumn), Value, Me.dt740_103.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(Me.dt740_103.DatVarColumn), Me.dt740_103.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_103.DatVarColumn), Value, Me.dt740_103.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(Me.dt740_103.OraVarColumn), Me.dt740_103.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_103.OraVarColumn), Value, Me.dt740_103.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(Me.dt740_103.FlagEditColumn), Me.dt740_103.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_103.FlagEditColumn), Value, Me.dt740_103.FlagEditColumn.ColumnName)
            End Set
        End Property


    End Class


End Class

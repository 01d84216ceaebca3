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
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return Me.dcDenom1
            End Get
        End Property

        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property

        Public ReadOnly Property DatTermColumn() As DataColumn
            Get
                Return Me.dcDatTerm
            End Get
        End Property

        Public ReadOnly Property CodComLegColumn() As DataColumn
            Get
                Return Me.dcCodComLeg
            End Get
        End Property

        Public ReadOnly Property ComLegColumn() As DataColumn
            Get
                Return Me.dcComLeg
            End Get
        End Property

        Public ReadOnly Property ProLegColumn() As DataColumn
            Get
                Return Me.dcProLeg
            End Get
        End Property

        Public ReadOnly Property CapLegColumn() As DataColumn
            Get
                Return Me.dcCapLeg
            End Get
        End Property

        Public ReadOnly Property IndLegColumn() As DataColumn
            Get
                Return Me.dcIndLeg
            End Get
        End Property

        Public ReadOnly Property CodEstLegColumn() As DataColumn
            Get
                Return Me.dcCodEstLeg
            End Get
        End Property

        Public ReadOnly Property CodComStaColumn() As DataColumn
            Get
                Return Me.dcCodComSta
            End Get
        End Property

        Public ReadOnly Property ComStaColumn() As DataColumn
            Get
                Return Me.dcComSta
            End Get
        End Property

        Public ReadOnly Property ProStaColumn() As DataColumn
            Get
                Return Me.dcProSta
            End Get
        End Property

        Public ReadOnly Property CapStaColumn() As DataColumn
            Get
                Return Me.dcCapSta
            End Get
        End Property

        Public ReadOnly Property IndStaColumn() As DataColumn
            Get
                Return Me.dcIndSta
            End Get
        End Property

        Public ReadOnly Property MonitoraggioColumn() As DataColumn
            Get
                Return Me.dcMonitoraggio
            End Get
        End Property

        Public ReadOnly Property Art167Column() As DataColumn
            Get
                Return Me.dcArt167
            End Get
        End Property

        Public ReadOnly Property Art168TerColumn() As DataColumn
            Get
                Return Me.dcArt168Ter
            End Get
        End Property

        Public ReadOnly Property Art167_4terColumn() As DataColumn
            Get
                Return Me.dcArt167_4ter
            End Get
        End Property

        Public ReadOnly Property OICRColumn() As DataColumn
            Get
                Return Me.dcOICR
            End Get
        End Property

        Public ReadOnly Property CFCColumn() As DataColumn
            Get
                Return Me.dcCFC
            End Get
        End Property

        Public ReadOnly Property CodEstStaColumn() As DataColumn
            Get
                Return Me.dcCodEstSta
            End Get
        End Property

        Public ReadOnly Property TipContColumn() As DataColumn
            Get
                Return Me.dcTipCont
            End Get
        End Property

        Public ReadOnly Property ContIndColumn() As DataColumn
            Get
                Return Me.dcContInd
            End Get
        End Property

        Public ReadOnly Property NumProgrColumn() As DataColumn
            Get
                Return Me.dcNumProgr
            End Get
        End Property

        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return Me.dcCodFisCont
            End Get
        End Property

        Public ReadOnly Property FC2Column() As DataColumn
            Get
                Return Me.dcFC2
            End Get
        End Property

        Public ReadOnly Property FC3Column() As DataColumn
            Get
                Return Me.dcFC3
            End Get
        End Property

        Public ReadOnly Property FC4Column() As DataColumn
            Get
                Return Me.dcFC4
            End Get
        End Property

        Public ReadOnly Property FC5Column() As DataColumn
            Get
                Return Me.dcFC5
            End Get
        End Property

        Public ReadOnly Property FC6DiversiColumn() As DataColumn
            Get
                Return Me.dcFC6Diversi
            End Get
        End Property

        Public ReadOnly Property FC6c1Column() As DataColumn
            Get
                Return Me.dcFC6c1
            End Get
        End Property

        Public ReadOnly Property FC6c2Column() As DataColumn
            Get
                Return Me.dcFC6c2
            End Get
        End Property

        Public ReadOnly Property FC7Column() As DataColumn
            Get
                Return Me.dcFC7
            End Get
        End Property

        Public ReadOnly Property FC8Column() As DataColumn
            Get
                Return Me.dcFC8
            End Get
        End Property

        Public ReadOnly Property FC9Column() As DataColumn
            Get
                Return Me.dcFC9
            End Get
        End Property

        Public ReadOnly Property FC10NegColumn() As DataColumn
            Get
                Return Me.dcFC10Neg
            End Get
        End Property

        Public ReadOnly Property FC10Column() As DataColumn
            Get
                Return Me.dcFC10
            End Get
        End Property

        Public ReadOnly Property FC11Column() As DataColumn
            Get
                Return Me.dcFC11
            End Get
        End Property

        Public ReadOnly Property FC12AltriAmmColumn() As DataColumn
            Get
                Return Me.dcFC12AltriAmm
            End Get
        End Property

        Public ReadOnly Property FC12c1Column() As DataColumn
            Get
                Return Me.dcFC12c1
            End Get
        End Property

        Public ReadOnly Property FC12c2Column() As DataColumn
            Get
                Return Me.dcFC12c2
            End Get
        End Property

        Public ReadOnly Property FC12c3Column() As DataColumn
            Get
                Return Me.dcFC12c3
            End Get
        End Property

        Public ReadOnly Property FC13Column() As DataColumn
            Get
                Return Me.dcFC13
            End Get
        End Property

        Public ReadOnly Property FC14AltreSvaColumn() As DataColumn
            Get
                Return Me.dcFC14AltreSva
            End Get
        End Property

        Public ReadOnly Property FC14Art105Column() As DataColumn
            Get
                Return Me.dcFC14Art105
            End Get
        End Property

        Public ReadOnly Property FC14Art106Column() As DataColumn
            Get
                Return Me.dcFC14Art106
            End Get
        End Property

        Public ReadOnly Property FC14Column() As DataColumn
            Get
                Return Me.dcFC14
            End Get
        End Property

        Public ReadOnly Property FC15DiCuiColumn() As DataColumn
            Get
                Return Me.dcFC15DiCui
            End Get
        End Property

        Public ReadOnly Property FC15Column() As DataColumn
            Get
                Return Me.dcFC15
            End Get
        End Property

        Public ReadOnly Property FC16AltreSpColumn() As DataColumn
            Get
                Return Me.dcFC16AltreSp
            End Get
        End Property

        Public ReadOnly Property FC16c1Column() As DataColumn
            Get
                Return Me.dcFC16c1
            End Get
        End Property

        Public ReadOnly Property FC16c2Column() As DataColumn
            Get
                Return Me.dcFC16c2
            End Get
        End Property

        Public ReadOnly Property FC16Column() As DataColumn
            Get
                Return Me.dcFC16
            End Get
        End Property

        Public ReadOnly Property FC17Column() As DataColumn
            Get
                Return Me.dcFC17
            End Get
        End Property

        Public ReadOnly Property FC18Column() As DataColumn
            Get
                Return Me.dcFC18
            End Get
        End Property

        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                Return Me.dcVarAumCod01
            End Get
        End Property

        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return Me.dcVarAumVal01
            End Get
        End Property

        Public ReadOnly Property VarAumCod02Column() As DataColumn
            Get
                Return Me.dcVarAumCod02
            End Get
        End Property

        Public ReadOnly Property VarAumVal02Column() As DataColumn
            Get
                Return Me.dcVarAumVal02
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property VarAumVal03Column() As DataColumn
            Get
                Return Me.dcVarAumVal03
            End Get
        End Property

        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return Me.dcVarAumCod04
            End Get
        End Property

        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return Me.dcVarAumVal04
            End Get
        End Property

        Public ReadOnly Property VarAumCod05Column() As DataColumn
            Get
                Return Me.dcVarAumCod05
            End Get
        End Property

        Public ReadOnly Property VarAumVal05Column() As DataColumn
            Get
                Return Me.dcVarAumVal05
            End Get
        End Property

        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return Me.dcVarAumCod06
            End Get
        End Property

        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return Me.dcVarAumVal06
            End Get
        End Property

        Public ReadOnly Property VarAumCod07Column() As DataColumn
            Get
                Return Me.dcVarAumCod07
            End Get
        End Property

        Public ReadOnly Property VarAumVal07Column() As DataColumn
            Get
                Return Me.dcVarAumVal07
            End Get
        End Property

        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return Me.dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property VarAumVal08Column() As DataColumn
            Get
                Return Me.dcVarAumVal08
            End Get
        End Property

        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return Me.dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property VarAumVal09Column() As DataColumn
            Get
                Return Me.dcVarAumVal09
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property VarAumVal10Column() As DataColumn
            Get
                Return Me.dcVarAumVal10
            End Get
        End Property

        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return Me.dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property VarAumVal11Column() As DataColumn
            Get
                Return Me.dcVarAumVal11
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return Me.dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return Me.dcVarAumVal12
            End Get
        End Property

        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return Me.dcVarAumCod13
            End Get
        End Property

        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return Me.dcVarAumVal13
            End Get
        End Property

        Public ReadOnly Property VarAumCod14Column() As DataColumn
            Get
                Return Me.dcVarAumCod14
            End Get
        End Property

        Public ReadOnly Property VarAumVal14Column() As DataColumn
            Get
                Return Me.dcVarAumVal14
            End Get
        End Property

        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return Me.dcVarAumCod15
            End Get
        End Property

        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return Me.dcVarAumVal15
            End Get
        End Property

        Public ReadOnly Property VarAumCod16Column() As DataColumn
            Get
                Return Me.dcVarAumCod16
            End Get
        End Property

        Public ReadOnly Property VarAumVal16Column() As DataColumn
            Get
                Return Me.dcVarAumVal16
            End Get
        End Property

        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return Me.dcVarAumCod17
            End Get
        End Property

        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return Me.dcVarAumVal17
            End Get
        End Property

        Public ReadOnly Property VarAumCod18Column() As DataColumn
            Get
                Return Me.dcVarAumCod18
            End Get
        End Property

        Public ReadOnly Property VarAumVal18Column() As DataColumn
            Get
                Return Me.dcVarAumVal18
            End Get
        End Property

        Public ReadOnly Property VarAumCod19Column() As DataColumn
            Get
                Return Me.dcVarAumCod19
            End Get
        End Property

        Public ReadOnly Property VarAumVal19Column() As DataColumn
            Get
                Return Me.dcVarAumVal19
            End Get
        End Property

        Public ReadOnly Property VarAumCod20Column() As DataColumn
            Get
                Return Me.dcVarAumCod20
            End Get
        End Property

        Public ReadOnly Property VarAumVal20Column() As DataColumn
            Get
                Return Me.dcVarAumVal20
            End Get
        End Property

        Public ReadOnly Property VarAumCod21Column() As DataColumn
            Get
                Return Me.dcVarAumCod21
            End Get
        End Property

        Public ReadOnly Property VarAumVal21Column() As DataColumn
            Get
                Return Me.dcVarAumVal21
            End Get
        End Property

        Public ReadOnly Property VarAumCod22Column() As DataColumn
            Get
                Return Me.dcVarAumCod22
            End Get
        End Property

        Public ReadOnly Property VarAumVal22Column() As DataColumn
            Get
                Return Me.dcVarAumVal22
            End Get
        End Property

        Public ReadOnly Property VarAumCod23Column() As DataColumn
            Get
                Return Me.dcVarAumCod23
            End Get
        End Property

        Public ReadOnly Property VarAumVal23Column() As DataColumn
            Get
                Return Me.dcVarAumVal23
            End Get
        End Property

        Public ReadOnly Property VarAumCod24Column() As DataColumn
            Get
                Return Me.dcVarAumCod24
            End Get
        End Property

        Public ReadOnly Property VarAumVal24Column() As DataColumn
            Get
                Return Me.dcVarAumVal24
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return Me.dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return Me.dcVarAumVal25
            End Get
        End Property

        Public ReadOnly Property VarAumCod26Column() As DataColumn
            Get
                Return Me.dcVarAumCod26
            End Get
        End Property

        Public ReadOnly Property VarAumVal26Column() As DataColumn
            Get
                Return Me.dcVarAumVal26
            End Get
        End Property

        Public ReadOnly Property VarAumCod27Column() As DataColumn
            Get
                Return Me.dcVarAumCod27
            End Get
        End Property

        Public ReadOnly Property VarAumVal27Column() As DataColumn
            Get
                Return Me.dcVarAumVal27
            End Get
        End Property

        Public ReadOnly Property FC20Column() As DataColumn
            Get
                Return Me.dcFC20
            End Get
        End Property

        Public ReadOnly Property FC21Column() As DataColumn
            Get
                Return Me.dcFC21
            End Get
        End Property

        Public ReadOnly Property FC22Column() As DataColumn
            Get
                Return Me.dcFC22
            End Get
        End Property

        Public ReadOnly Property FC23Column() As DataColumn
            Get
                Return Me.dcFC23
            End Get
        End Property

        Public ReadOnly Property FC24AltreSpColumn() As DataColumn
            Get
                Return Me.dcFC24AltreSp
            End Get
        End Property

        Public ReadOnly Property FC24c1Column() As DataColumn
            Get
                Return Me.dcFC24c1
            End Get
        End Property

        Public ReadOnly Property FC24c2Column() As DataColumn
            Get
                Return Me.dcFC24c2
            End Get
        End Property

        Public ReadOnly Property FC24Column() As DataColumn
            Get
                Return Me.dcFC24
            End Get
        End Property

        Public ReadOnly Property FC25Column() As DataColumn
            Get
                Return Me.dcFC25
            End Get
        End Property

        Public ReadOnly Property FC26c1Column() As DataColumn
            Get
                Return Me.dcFC26c1
            End Get
        End Property

        Public ReadOnly Property FC26Column() As DataColumn
            Get
                Return Me.dcFC26
            End Get
        End Property

        Public ReadOnly Property FC27c1Column() As DataColumn
            Get
                Return Me.dcFC27c1
            End Get
        End Property

        Public ReadOnly Property FC27c2Column() As DataColumn
            Get
                Return Me.dcFC27c2
            End Get
        End Property

        Public ReadOnly Property FC27Column() As DataColumn
            Get
                Return Me.dcFC27
            End Get
        End Property

        Public ReadOnly Property FC28Column() As DataColumn
            Get
                Return Me.dcFC28
            End Get
        End Property

        Public ReadOnly Property FC29Column() As DataColumn
            Get
                Return Me.dcFC29
            End Get
        End Property

        Public ReadOnly Property VarDimCod01Column() As DataColumn
            Get
                Return Me.dcVarDimCod01
            End Get
        End Property

        Public ReadOnly Property VarDimVal01Column() As DataColumn
            Get
                Return Me.dcVarDimVal01
            End Get
        End Property

        Public ReadOnly Property VarDimCod02Column() As DataColumn
            Get
                Return Me.dcVarDimCod02
            End Get
        End Property

        Public ReadOnly Property VarDimVal02Column() As DataColumn
            Get
                Return Me.dcVarDimVal02
            End Get
        End Property

        Public ReadOnly Property VarDimCod03Column() As DataColumn
            Get
                Return Me.dcVarDimCod03
            End Get
        End Property

        Public ReadOnly Property VarDimVal03Column() As DataColumn
            Get
                Return Me.dcVarDimVal03
            End Get
        End Property

        Public ReadOnly Property VarDimCod04Column() As DataColumn
            Get
                Return Me.dcVarDimCod04
            End Get
        End Property

        Public ReadOnly Property VarDimVal04Column() As DataColumn
            Get
                Return Me.dcVarDimVal04
            End Get
        End Property

        Public ReadOnly Property VarDimCod05Column() As DataColumn
            Get
                Return Me.dcVarDimCod05
            End Get
        End Property

        Public ReadOnly Property VarDimVal05Column() As DataColumn
            Get
                Return Me.dcVarDimVal05
            End Get
        End Property

        Public ReadOnly Property VarDimCod06Column() As DataColumn
            Get
                Return Me.dcVarDimCod06
            End Get
        End Property

        Public ReadOnly Property VarDimVal06Column() As DataColumn
            Get
                Return Me.dcVarDimVal06
            End Get
        End Property

        Public ReadOnly Property VarDimCod07Column() As DataColumn
            Get
                Return Me.dcVarDimCod07
            End Get
        End Property

        Public ReadOnly Property VarDimVal07Column() As DataColumn
            Get
                Return Me.dcVarDimVal07
            End Get
        End Property

        Public ReadOnly Property VarDimCod08Column() As DataColumn
            Get
                Return Me.dcVarDimCod08
            End Get
        End Property

        Public ReadOnly Property VarDimVal08Column() As DataColumn
            Get
                Return Me.dcVarDimVal08
            End Get
        End Property

        Public ReadOnly Property VarDimCod09Column() As DataColumn
            Get
                Return Me.dcVarDimCod09
            End Get
        End Property

        Public ReadOnly Property VarDimVal09Column() As DataColumn
            Get
                Return Me.dcVarDimVal09
            End Get
        End Property

        Public ReadOnly Property VarDimCod10Column() As DataColumn
            Get
                Return Me.dcVarDimCod10
            End Get
        End Property

        Public ReadOnly Property VarDimVal10Column() As DataColumn
            Get
                Return Me.dcVarDimVal10
            End Get
        End Property

        Public ReadOnly Property VarDimCod11Column() As DataColumn
            Get
                Return Me.dcVarDimCod11
            End Get
        End Property

        Public ReadOnly Property VarDimVal11Column() As DataColumn
            Get
                Return Me.dcVarDimVal11
            End Get
        End Property

        Public ReadOnly Property VarDimCod12Column() As DataColumn
            Get
                Return Me.dcVarDimCod12
            End Get
        End Property

        Public ReadOnly Property VarDimVal12Column() As DataColumn
            Get
                Return Me.dcVarDimVal12
            End Get
        End Property

        Public ReadOnly Property VarDimCod13Column() As DataColumn
            Get
                Return Me.dcVarDimCod13
            End Get
        End Property

        Public ReadOnly Property VarDimVal13Column() As DataColumn
            Get
                Return Me.dcVarDimVal13
            End Get
        End Property

        Public ReadOnly Property VarDimCod14Column() As DataColumn
            Get
                Return Me.dcVarDimCod14
            End Get
        End Property

        Public ReadOnly Property VarDimVal14Column() As DataColumn
            Get
                Return Me.dcVarDimVal14
            End Get
        End Property

        Public ReadOnly Property VarDimCod15Column() As DataColumn
            Get
                Return Me.dcVarDimCod15
            End Get
        End Property

        Public ReadOnly Property VarDimVal15Column() As DataColumn
            Get
                Return Me.dcVarDimVal15
            End Get
        End Property

        Public ReadOnly Property VarDimCod16Column() As DataColumn
            Get
                Return Me.dcVarDimCod16
            End Get
        End Property

        Public ReadOnly Property VarDimVal16Column() As DataColumn
            Get
                Return Me.dcVarDimVal16
            End Get
        End Property

        Public ReadOnly Property VarDimCod17Column() As DataColumn
            Get
                Return Me.dcVarDimCod17
            End Get
        End Property

        Public ReadOnly Property VarDimVal17Column() As DataColumn
            Get
                Return Me.dcVarDimVal17
            End Get
        End Property

        Public ReadOnly Property VarDimCod18Column() As DataColumn
            Get
                Return Me.dcVarDimCod18
            End Get
        End Property

        Public ReadOnly Property VarDimVal18Column() As DataColumn
            Get
                Return Me.dcVarDimVal18
            End Get
        End Property

        Public ReadOnly Property VarDimCod19Column() As DataColumn
            Get
                Return Me.dcVarDimCod19
            End Get
        End Property

        Public ReadOnly Property VarDimVal19Column() As DataColumn
            Get
                Return Me.dcVarDimVal19
            End Get
        End Property

        Public ReadOnly Property VarDimCod20Column() As DataColumn
            Get
                Return Me.dcVarDimCod20
            End Get
        End Property

        Public ReadOnly Property VarDimVal20Column() As DataColumn
            Get
                Return Me.dcVarDimVal20
            End Get
        End Property

        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                Return Me.dcVarDimCod21
            End Get
        End Property

        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                Return Me.dcVarDimVal21
            End Get
        End Property

        Public ReadOnly Property VarDimCod22Column() As DataColumn
            Get
                Return Me.dcVarDimCod22
            End Get
        End Property

        Public ReadOnly Property VarDimVal22Column() As DataColumn
            Get
                Return Me.dcVarDimVal22
            End Get
        End Property

        Public ReadOnly Property VarDimCod23Column() As DataColumn
            Get
                Return Me.dcVarDimCod23
            End Get
        End Property

        Public ReadOnly Property VarDimVal23Column() As DataColumn
            Get
                Return Me.dcVarDimVal23
            End Get
        End Property

        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                Return Me.dcVarDimCod24
            End Get
        End Property

        Public ReadOnly Property VarDimVal24Column() As DataColumn
            Get
                Return Me.dcVarDimVal24
            End Get
        End Property

        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                Return Me.dcVarDimCod25
            End Get
        End Property

        Public ReadOnly Property VarDimVal25Column() As DataColumn
            Get
                Return Me.dcVarDimVal25
            End Get
        End Property

        Public ReadOnly Property VarDimCod26Column() As DataColumn
            Get
                Return Me.dcVarDimCod26
            End Get
        End Property

        Public ReadOnly Property VarDimVal26Column() As DataColumn
            Get
                Return Me.dcVarDimVal26
            End Get
        End Property

        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                Return Me.dcVarDimCod27
            End Get
        End Property

        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                Return Me.dcVarDimVal27
            End Get
        End Property

        Public ReadOnly Property FC31Column() As DataColumn
            Get
                Return Me.dcFC31
            End Get
        End Property

        Public ReadOnly Property FC32Column() As DataColumn
            Get
                Return Me.dcFC32
            End Get
        End Property

        Public ReadOnly Property FC33Column() As DataColumn
            Get
                Return Me.dcFC33
            End Get
        End Property

        Public ReadOnly Property FC34Column() As DataColumn
            Get
                Return Me.dcFC34
            End Get
        End Property

        Public ReadOnly Property FC35Column() As DataColumn
            Get
                Return Me.dcFC35
            End Get
        End Property

        Public ReadOnly Property FC36PerdLimColumn() As DataColumn
            Get
                Return Me.dcFC36PerdLim
            End Get
        End Property

        Public ReadOnly Property FC36PerdPienaColumn() As DataColumn
            Get
                Return Me.dcFC36PerdPiena
            End Get
        End Property

        Public ReadOnly Property FC36Column() As DataColumn
            Get
                Return Me.dcFC36
            End Get
        End Property

        Public ReadOnly Property FC37Column() As DataColumn
            Get
                Return Me.dcFC37
            End Get
        End Property

        Public ReadOnly Property FC38PerdColumn() As DataColumn
            Get
                Return Me.dcFC38Perd
            End Get
        End Property

        Public ReadOnly Property FC38Column() As DataColumn
            Get
                Return Me.dcFC38
            End Get
        End Property

        Public ReadOnly Property FC39Column() As DataColumn
            Get
                Return Me.dcFC39
            End Get
        End Property

        Public ReadOnly Property CalcPerdColumn() As DataColumn
            Get
                Return Me.dcCalcPerd
            End Get
        End Property

        Public ReadOnly Property PerdMisLimColumn() As DataColumn
            Get
                Return Me.dcPerdMisLim
            End Get
        End Property

        Public ReadOnly Property PerdMisPienaColumn() As DataColumn
            Get
                Return Me.dcPerdMisPiena
            End Get
        End Property

        Public ReadOnly Property FC40c1Column() As DataColumn
            Get
                Return Me.dcFC40c1
            End Get
        End Property

        Public ReadOnly Property FC40c2Column() As DataColumn
            Get
                Return Me.dcFC40c2
            End Get
        End Property

        Public ReadOnly Property FC41c1Column() As DataColumn
            Get
                Return Me.dcFC41c1
            End Get
        End Property

        Public ReadOnly Property FC41c2Column() As DataColumn
            Get
                Return Me.dcFC41c2
            End Get
        End Property

        Public ReadOnly Property FC71c1Column() As DataColumn
            Get
                Return Me.dcFC71c1
            End Get
        End Property

        Public ReadOnly Property FC71c2Column() As DataColumn
            Get
                Return Me.dcFC71c2
            End Get
        End Property

        Public ReadOnly Property FC71c3Column() As DataColumn
            Get
                Return Me.dcFC71c3
            End Get
        End Property

        Public ReadOnly Property FC71c4Column() As DataColumn
            Get
                Return Me.dcFC71c4
            End Get
        End Property

        Public ReadOnly Property FC71c5Column() As DataColumn
            Get
                Return Me.dcFC71c5
            End Get
        End Property

        Public ReadOnly Property FC71c6Column() As DataColumn
            Get
                Return Me.dcFC71c6
            End Get
        End Property

        Public ReadOnly Property FC72c1Column() As DataColumn
            Get
                Return Me.dcFC72c1
            End Get
        End Property

        Public ReadOnly Property FC72c2Column() As DataColumn
            Get
                Return Me.dcFC72c2
            End Get
        End Property

        Public ReadOnly Property FC72c3Column() As DataColumn
            Get
                Return Me.dcFC72c3
            End Get
        End Property

        Public ReadOnly Property FC72c4Column() As DataColumn
            Get
                Return Me.dcFC72c4
            End Get
        End Property

        Public ReadOnly Property FC72c5Column() As DataColumn
            Get
                Return Me.dcFC72c5
            End Get
        End Property

        Public ReadOnly Property FC72c6Column() As DataColumn
            Get
                Return Me.dcFC72c6
            End Get
        End Property

        Public ReadOnly Property FC72c7Column() As DataColumn
            Get
                Return Me.dcFC72c7
            End Get
        End Property

        Public ReadOnly Property FC73Column() As DataColumn
            Get
                Return Me.dcFC73
            End Get
        End Property

        Public ReadOnly Property FC74c1Column() As DataColumn
            Get
                Return Me.dcFC74c1
            End Get
        End Property

        Public ReadOnly Property FC74c2Column() As DataColumn
            Get
                Return Me.dcFC74c2
            End Get
        End Property

        Public ReadOnly Property FC75c1Column() As DataColumn
            Get
                Return Me.dcFC75c1
            End Get
        End Property

        Public ReadOnly Property FC75c2Column() As DataColumn
            Get
                Return Me.dcFC75c2
            End Get
        End Property

        Public ReadOnly Property FC75c3Column() As DataColumn
            Get
                Return Me.dcFC75c3
            End Get
        End Property

        Public ReadOnly Property FC75c4Column() As DataColumn
            Get
                Return Me.dcFC75c4
            End Get
        End Property

        Public ReadOnly Property BarrConfAColumn() As DataColumn
            Get
                Return Me.dcBarrConfA
            End Get
        End Property

        Public ReadOnly Property BarrCongruiAColumn() As DataColumn
            Get
                Return Me.dcBarrCongruiA
            End Get
        End Property

        Public ReadOnly Property DatPeriziaAColumn() As DataColumn
            Get
                Return Me.dcDatPeriziaA
            End Get
        End Property

        Public ReadOnly Property CognomeAttAColumn() As DataColumn
            Get
                Return Me.dcCognomeAttA
            End Get
        End Property

        Public ReadOnly Property NomeAttAColumn() As DataColumn
            Get
                Return Me.dcNomeAttA
            End Get
        End Property

        Public ReadOnly Property CodFisAttAColumn() As DataColumn
            Get
                Return Me.dcCodFisAttA
            End Get
        End Property

        Public ReadOnly Property NumFCFiglioColumn() As DataColumn
            Get
                Return Me.dcNumFCFiglio
            End Get
        End Property

        Public ReadOnly Property FC73c1Column() As DataColumn
            Get
                Return Me.dcFC73c1
            End Get
        End Property

        Public ReadOnly Property FC73c2Column() As DataColumn
            Get
                Return Me.dcFC73c2
            End Get
        End Property

        Public ReadOnly Property FC73c3Column() As DataColumn
            Get
                Return Me.dcFC73c3
            End Get
        End Property

        Public ReadOnly Property FC73c4Column() As DataColumn
            Get
                Return Me.dcFC73c4
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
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

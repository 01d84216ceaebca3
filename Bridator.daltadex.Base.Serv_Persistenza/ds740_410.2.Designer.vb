Partial Public Class ds740_410
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_410DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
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
        
        Public ReadOnly Property O1Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO1Opz1
            End Get
        End Property
        
        Public ReadOnly Property O2Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO2Opz1
            End Get
        End Property
        
        Public ReadOnly Property O2Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO2Rev2
            End Get
        End Property
        
        Public ReadOnly Property O3Rin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Rin1
            End Get
        End Property
        
        Public ReadOnly Property O3Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Rev2
            End Get
        End Property
        
        Public ReadOnly Property O3Opz3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Opz3
            End Get
        End Property
        
        Public ReadOnly Property O3Rev4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Rev4
            End Get
        End Property
        
        Public ReadOnly Property O3Opz5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Opz5
            End Get
        End Property
        
        Public ReadOnly Property O3Rev6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO3Rev6
            End Get
        End Property
        
        Public ReadOnly Property O4Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO4Opz1
            End Get
        End Property
        
        Public ReadOnly Property O4Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO4Rev2
            End Get
        End Property
        
        Public ReadOnly Property O5Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO5Opz1
            End Get
        End Property
        
        Public ReadOnly Property O5Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO5Rev2
            End Get
        End Property
        
        Public ReadOnly Property O6Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO6Opz1
            End Get
        End Property
        
        Public ReadOnly Property O6Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO6Rev2
            End Get
        End Property
        
        Public ReadOnly Property O7Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO7Opz1
            End Get
        End Property
        
        Public ReadOnly Property O7Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO7Rev2
            End Get
        End Property
        
        Public ReadOnly Property O8Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO8Opz1
            End Get
        End Property
        
        Public ReadOnly Property O8Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO8Rev2
            End Get
        End Property
        
        Public ReadOnly Property O9Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO9Opz1
            End Get
        End Property
        
        Public ReadOnly Property O9Opz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO9Opz2
            End Get
        End Property
        
        Public ReadOnly Property O9Opz3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO9Opz3
            End Get
        End Property
        
        Public ReadOnly Property O9Rev4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO9Rev4
            End Get
        End Property
        
        Public ReadOnly Property O9Rev5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO9Rev5
            End Get
        End Property
        
        Public ReadOnly Property O10OpzBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzBe
            End Get
        End Property
        
        Public ReadOnly Property O10OpzDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzDe
            End Get
        End Property
        
        Public ReadOnly Property O10OpzDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzDk
            End Get
        End Property
        
        Public ReadOnly Property O10OpzElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzEl
            End Get
        End Property
        
        Public ReadOnly Property O10OpzEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzEs
            End Get
        End Property
        
        Public ReadOnly Property O10OpzFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzFr
            End Get
        End Property
        
        Public ReadOnly Property O10OpzXiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzXi
            End Get
        End Property
        
        Public ReadOnly Property O10OpzIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzIe
            End Get
        End Property
        
        Public ReadOnly Property O10OpzLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzLu
            End Get
        End Property
        
        Public ReadOnly Property O10OpzNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzNl
            End Get
        End Property
        
        Public ReadOnly Property O10OpzPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzPt
            End Get
        End Property
        
        Public ReadOnly Property O10OpzSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzSm
            End Get
        End Property
        
        Public ReadOnly Property O10OpzAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzAt
            End Get
        End Property
        
        Public ReadOnly Property O10OpzFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzFi
            End Get
        End Property
        
        Public ReadOnly Property O10OpzSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzSe
            End Get
        End Property
        
        Public ReadOnly Property O10OpzCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzCy
            End Get
        End Property
        
        Public ReadOnly Property O10OpzEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzEe
            End Get
        End Property
        
        Public ReadOnly Property O10OpzLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzLv
            End Get
        End Property
        
        Public ReadOnly Property O10OpzLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzLt
            End Get
        End Property
        
        Public ReadOnly Property O10OpzMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzMt
            End Get
        End Property
        
        Public ReadOnly Property O10OpzPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzPl
            End Get
        End Property
        
        Public ReadOnly Property O10OpzCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzCz
            End Get
        End Property
        
        Public ReadOnly Property O10OpzSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzSk
            End Get
        End Property
        
        Public ReadOnly Property O10OpzSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzSi
            End Get
        End Property
        
        Public ReadOnly Property O10OpzHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzHu
            End Get
        End Property
        
        Public ReadOnly Property O10OpzBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzBG
            End Get
        End Property
        
        Public ReadOnly Property O10OpzROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzRO
            End Get
        End Property
        
        Public ReadOnly Property O10OpzHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO10OpzHR
            End Get
        End Property
        
        Public ReadOnly Property O11RevBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevBe
            End Get
        End Property
        
        Public ReadOnly Property O11RevDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevDe
            End Get
        End Property
        
        Public ReadOnly Property O11RevDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevDk
            End Get
        End Property
        
        Public ReadOnly Property O11RevElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevEl
            End Get
        End Property
        
        Public ReadOnly Property O11RevEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevEs
            End Get
        End Property
        
        Public ReadOnly Property O11RevFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevFr
            End Get
        End Property
        
        Public ReadOnly Property O11RevXiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevXi
            End Get
        End Property
        
        Public ReadOnly Property O11RevIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevIe
            End Get
        End Property
        
        Public ReadOnly Property O11RevLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevLu
            End Get
        End Property
        
        Public ReadOnly Property O11RevNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevNl
            End Get
        End Property
        
        Public ReadOnly Property O11RevPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevPt
            End Get
        End Property
        
        Public ReadOnly Property O11RevSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevSm
            End Get
        End Property
        
        Public ReadOnly Property O11RevAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevAt
            End Get
        End Property
        
        Public ReadOnly Property O11RevFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevFi
            End Get
        End Property
        
        Public ReadOnly Property O11RevSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevSe
            End Get
        End Property
        
        Public ReadOnly Property O11RevCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevCY
            End Get
        End Property
        
        Public ReadOnly Property O11RevEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevEE
            End Get
        End Property
        
        Public ReadOnly Property O11RevLVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevLV
            End Get
        End Property
        
        Public ReadOnly Property O11RevLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevLT
            End Get
        End Property
        
        Public ReadOnly Property O11RevMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevMT
            End Get
        End Property
        
        Public ReadOnly Property O11RevPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevPL
            End Get
        End Property
        
        Public ReadOnly Property O11RevCZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevCZ
            End Get
        End Property
        
        Public ReadOnly Property O11RevSKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevSK
            End Get
        End Property
        
        Public ReadOnly Property O11RevSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevSI
            End Get
        End Property
        
        Public ReadOnly Property O11RevHUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevHU
            End Get
        End Property
        
        Public ReadOnly Property O11RevBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevBG
            End Get
        End Property
        
        Public ReadOnly Property O11RevROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevRO
            End Get
        End Property
        
        Public ReadOnly Property O11RevHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO11RevHR
            End Get
        End Property
        
        Public ReadOnly Property O12Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO12Opz1
            End Get
        End Property
        
        Public ReadOnly Property O12Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO12Rev2
            End Get
        End Property
        
        Public ReadOnly Property O13Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO13Opz1
            End Get
        End Property
        
        Public ReadOnly Property O13Opz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO13Opz2
            End Get
        End Property
        
        Public ReadOnly Property O13Rev3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO13Rev3
            End Get
        End Property
        
        Public ReadOnly Property O13Opz4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO13Opz4
            End Get
        End Property
        
        Public ReadOnly Property O14Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO14Opz1
            End Get
        End Property
        
        Public ReadOnly Property O14Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO14Rev2
            End Get
        End Property
        
        Public ReadOnly Property O15Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO15Opz1
            End Get
        End Property
        
        Public ReadOnly Property O15Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO15Rev2
            End Get
        End Property
        
        Public ReadOnly Property O16OpzBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzBe
            End Get
        End Property
        
        Public ReadOnly Property O16OpzDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzDe
            End Get
        End Property
        
        Public ReadOnly Property O16OpzDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzDk
            End Get
        End Property
        
        Public ReadOnly Property O16OpzElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzEl
            End Get
        End Property
        
        Public ReadOnly Property O16OpzEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzEs
            End Get
        End Property
        
        Public ReadOnly Property O16OpzFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzFr
            End Get
        End Property
        
        Public ReadOnly Property O16OpzIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzIe
            End Get
        End Property
        
        Public ReadOnly Property O16OpzLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzLu
            End Get
        End Property
        
        Public ReadOnly Property O16OpzNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzNl
            End Get
        End Property
        
        Public ReadOnly Property O16OpzPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzPt
            End Get
        End Property
        
        Public ReadOnly Property O16OpzAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzAt
            End Get
        End Property
        
        Public ReadOnly Property O16OpzFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzFi
            End Get
        End Property
        
        Public ReadOnly Property O16OpzSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzSe
            End Get
        End Property
        
        Public ReadOnly Property O16OpzCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzCy
            End Get
        End Property
        
        Public ReadOnly Property O16OpzEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzEe
            End Get
        End Property
        
        Public ReadOnly Property O16OpzLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzLv
            End Get
        End Property
        
        Public ReadOnly Property O16OpzLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzLt
            End Get
        End Property
        
        Public ReadOnly Property O16OpzMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzMt
            End Get
        End Property
        
        Public ReadOnly Property O16OpzPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzPl
            End Get
        End Property
        
        Public ReadOnly Property O16OpzCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzCz
            End Get
        End Property
        
        Public ReadOnly Property O16OpzSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzSk
            End Get
        End Property
        
        Public ReadOnly Property O16OpzSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzSi
            End Get
        End Property
        
        Public ReadOnly Property O16OpzHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzHu
            End Get
        End Property
        
        Public ReadOnly Property O16OpzBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzBG
            End Get
        End Property
        
        Public ReadOnly Property O16OpzROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzRO
            End Get
        End Property
        
        Public ReadOnly Property O16OpzHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO16OpzHR
            End Get
        End Property
        
        Public ReadOnly Property O17RevBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevBe
            End Get
        End Property
        
        Public ReadOnly Property O17RevDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevDe
            End Get
        End Property
        
        Public ReadOnly Property O17RevDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevDk
            End Get
        End Property
        
        Public ReadOnly Property O17RevElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevEl
            End Get
        End Property
        
        Public ReadOnly Property O17RevEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevEs
            End Get
        End Property
        
        Public ReadOnly Property O17RevFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevFr
            End Get
        End Property
        
        Public ReadOnly Property O17RevIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevIe
            End Get
        End Property
        
        Public ReadOnly Property O17RevLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevLu
            End Get
        End Property
        
        Public ReadOnly Property O17RevNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevNl
            End Get
        End Property
        
        Public ReadOnly Property O17RevPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevPt
            End Get
        End Property
        
        Public ReadOnly Property O17RevAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevAt
            End Get
        End Property
        
        Public ReadOnly Property O17RevFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevFi
            End Get
        End Property
        
        Public ReadOnly Property O17RevSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevSe
            End Get
        End Property
        
        Public ReadOnly Property O17RevCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevCy
            End Get
        End Property
        
        Public ReadOnly Property O17RevEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevEe
            End Get
        End Property
        
        Public ReadOnly Property O17RevLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevLv
            End Get
        End Property
        
        Public ReadOnly Property O17RevLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevLt
            End Get
        End Property
        
        Public ReadOnly Property O17RevMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevMt
            End Get
        End Property
        
        Public ReadOnly Property O17RevPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevPl
            End Get
        End Property
        
        Public ReadOnly Property O17RevCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevCz
            End Get
        End Property
        
        Public ReadOnly Property O17RevSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevSk
            End Get
        End Property
        
        Public ReadOnly Property O17RevSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevSi
            End Get
        End Property
        
        Public ReadOnly Property O17RevHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevHu
            End Get
        End Property
        
        Public ReadOnly Property O17RevBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevBG
            End Get
        End Property
        
        Public ReadOnly Property O17RevROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevRO
            End Get
        End Property
        
        Public ReadOnly Property O17RevHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcO17RevHR
            End Get
        End Property
        
        Public ReadOnly Property O18Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO18Opz1
            End Get
        End Property
        
        Public ReadOnly Property O20Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO20Opz1
            End Get
        End Property
        
        Public ReadOnly Property O20Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO20Rev2
            End Get
        End Property
        
        Public ReadOnly Property O21Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO21Opz1
            End Get
        End Property
        
        Public ReadOnly Property O21Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO21Rev2
            End Get
        End Property
        
        Public ReadOnly Property O22Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO22Opz1
            End Get
        End Property
        
        Public ReadOnly Property O22Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO22Rev2
            End Get
        End Property
        
        Public ReadOnly Property O23Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO23Opz1
            End Get
        End Property
        
        Public ReadOnly Property O23Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO23Rev2
            End Get
        End Property
        
        Public ReadOnly Property O24Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO24Opz1
            End Get
        End Property
        
        Public ReadOnly Property O24Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO24Rev2
            End Get
        End Property
        
        Public ReadOnly Property O25Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO25Opz1
            End Get
        End Property
        
        Public ReadOnly Property O25Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO25Rev2
            End Get
        End Property
        
        Public ReadOnly Property O26Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO26Opz1
            End Get
        End Property
        
        Public ReadOnly Property O26Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO26Rev2
            End Get
        End Property
        
        Public ReadOnly Property O27Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO27Opz1
            End Get
        End Property
        
        Public ReadOnly Property O30Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO30Opz1
            End Get
        End Property
        
        Public ReadOnly Property O30Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO30Rev2
            End Get
        End Property
        
        Public ReadOnly Property O31Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO31Opz1
            End Get
        End Property
        
        Public ReadOnly Property O31Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO31Rev2
            End Get
        End Property
        
        Public ReadOnly Property O32Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO32Opz1
            End Get
        End Property
        
        Public ReadOnly Property O32Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO32Rev2
            End Get
        End Property
        
        Public ReadOnly Property O33Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO33Opz1
            End Get
        End Property
        
        Public ReadOnly Property O33Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO33Rev2
            End Get
        End Property
        
        Public ReadOnly Property O34Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO34Opz1
            End Get
        End Property
        
        Public ReadOnly Property O34Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO34Rev2
            End Get
        End Property
        
        Public ReadOnly Property O34Rev3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO34Rev3
            End Get
        End Property
        
        Public ReadOnly Property O35Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO35Opz1
            End Get
        End Property
        
        Public ReadOnly Property O35Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO35Rev2
            End Get
        End Property
        
        Public ReadOnly Property O36Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO36Opz1
            End Get
        End Property
        
        Public ReadOnly Property O36Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO36Rev2
            End Get
        End Property
        
        Public ReadOnly Property O40Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO40Opz1
            End Get
        End Property
        
        Public ReadOnly Property O40Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO40Rev2
            End Get
        End Property
        
        Public ReadOnly Property O50Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO50Opz1
            End Get
        End Property
        
        Public ReadOnly Property O50Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcO50Rev2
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_410Row
            Get
                Return CType(Me.Rows(index),_740_410Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_410DataTable = CType(MyBase.Clone,_740_410DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_410Row() As _740_410Row
            Return CType(Me.NewRow,_740_410Row)
        End Function
        
        Public Sub Remove_740_410Row(ByVal row As _740_410Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_410Row(ByVal row As _740_410Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_410Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_410Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_410Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_410Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_410Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_410 As _740_410DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_410 = CType(Me.Table,_740_410DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.FLAGColumn
                Dim val As Object = Me(col)
                FLAG = Me.GetFieldString(val, dt740_410.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.FLAGColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.FLAGColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.DatVarColumn
                Dim val As Object = Me(col)
                DatVar = Me.GetFieldString(val, dt740_410.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.DatVarColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.DatVarColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.OraVarColumn
                Dim val As Object = Me(col)
                OraVar = Me.GetFieldString(val, dt740_410.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.OraVarColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.OraVarColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.FlagEditColumn
                Dim val As Object = Me(col)
                FlagEdit = Me.GetFieldString(val, dt740_410.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.FlagEditColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.FlagEditColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.ChiavePadreColumn
                Dim val As Object = Me(col)
                ChiavePadre = Me.GetFieldString(val, dt740_410.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.ChiavePadreColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.ChiavePadreColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.ChiaveCustomColumn
                Dim val As Object = Me(col)
                ChiaveCustom = Me.GetFieldString(val, dt740_410.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.ChiaveCustomColumn
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.ChiaveCustomColumn.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property O1Opz1() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.O1Opz1Column
                Dim val As Object = Me(col)
                O1Opz1 = Me.GetFieldString(val, dt740_410.O1Opz1Column.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.O1Opz1Column
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.O1Opz1Column.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property O2Opz1() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.O2Opz1Column
                Dim val As Object = Me(col)
                O2Opz1 = Me.GetFieldString(val, dt740_410.O2Opz1Column.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.O2Opz1Column
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.O2Opz1Column.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property O2Rev2() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.O2Rev2Column
                Dim val As Object = Me(col)
                O2Rev2 = Me.GetFieldString(val, dt740_410.O2Rev2Column.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.O2Rev2Column
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.O2Rev2Column.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
        Public Property O3Rin1() As String
            Get
                Dim col As System.Data.DataColumn = dt740_410.O3Rin1Column
                Dim val As Object = Me(col)
                O3Rin1 = Me.GetFieldString(val, dt740_410.O3Rin1Column.ColumnName)
                If Not Object.Equals(Me(col), val) Then Me(col) = val
            End Get
            Set
                Dim col As System.Data.DataColumn = dt740_410.O3Rin1Column
                Dim val As Object = Me(col)
                Me.SetField(val , value, dt740_410.O3Rin1Column.ColumnName)                
                Me(col) = val                
            End Set
        End Property
        
    End Class
    
End Class

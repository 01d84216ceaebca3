Option Strict Off
Option Explicit On

Partial Public Class ds740_410
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


	Partial Public Class _740_410Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property O11RevRO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevROColumn), Me.dt740_410.O11RevROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O11RevROColumn), value, Me.dt740_410.O11RevROColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevHR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O11RevHRColumn), Me.dt740_410.O11RevHRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O11RevHRColumn), value, Me.dt740_410.O11RevHRColumn.ColumnName)
            End Set
        End Property

        Public Property O12Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O12Opz1Column), Me.dt740_410.O12Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O12Opz1Column), value, Me.dt740_410.O12Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O12Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O12Rev2Column), Me.dt740_410.O12Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O12Rev2Column), value, Me.dt740_410.O12Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O13Opz1Column), Me.dt740_410.O13Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O13Opz1Column), value, Me.dt740_410.O13Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O13Opz2Column), Me.dt740_410.O13Opz2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O13Opz2Column), value, Me.dt740_410.O13Opz2Column.ColumnName)
            End Set
        End Property

        Public Property O13Rev3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O13Rev3Column), Me.dt740_410.O13Rev3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O13Rev3Column), value, Me.dt740_410.O13Rev3Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O13Opz4Column), Me.dt740_410.O13Opz4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O13Opz4Column), value, Me.dt740_410.O13Opz4Column.ColumnName)
            End Set
        End Property

        Public Property O14Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O14Opz1Column), Me.dt740_410.O14Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O14Opz1Column), value, Me.dt740_410.O14Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O14Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O14Rev2Column), Me.dt740_410.O14Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O14Rev2Column), value, Me.dt740_410.O14Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O15Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O15Opz1Column), Me.dt740_410.O15Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O15Opz1Column), value, Me.dt740_410.O15Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O15Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O15Rev2Column), Me.dt740_410.O15Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O15Rev2Column), value, Me.dt740_410.O15Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O16OpzBe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzBeColumn), Me.dt740_410.O16OpzBeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzBeColumn), value, Me.dt740_410.O16OpzBeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzDe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzDeColumn), Me.dt740_410.O16OpzDeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzDeColumn), value, Me.dt740_410.O16OpzDeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzDk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzDkColumn), Me.dt740_410.O16OpzDkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzDkColumn), value, Me.dt740_410.O16OpzDkColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzEl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzElColumn), Me.dt740_410.O16OpzElColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzElColumn), value, Me.dt740_410.O16OpzElColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzEsColumn), Me.dt740_410.O16OpzEsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzEsColumn), value, Me.dt740_410.O16OpzEsColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzFr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzFrColumn), Me.dt740_410.O16OpzFrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzFrColumn), value, Me.dt740_410.O16OpzFrColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzIe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzIeColumn), Me.dt740_410.O16OpzIeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzIeColumn), value, Me.dt740_410.O16OpzIeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzLu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzLuColumn), Me.dt740_410.O16OpzLuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzLuColumn), value, Me.dt740_410.O16OpzLuColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzNl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzNlColumn), Me.dt740_410.O16OpzNlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzNlColumn), value, Me.dt740_410.O16OpzNlColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzPt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzPtColumn), Me.dt740_410.O16OpzPtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzPtColumn), value, Me.dt740_410.O16OpzPtColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzAt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzAtColumn), Me.dt740_410.O16OpzAtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzAtColumn), value, Me.dt740_410.O16OpzAtColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzFiColumn), Me.dt740_410.O16OpzFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzFiColumn), value, Me.dt740_410.O16OpzFiColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzSe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzSeColumn), Me.dt740_410.O16OpzSeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzSeColumn), value, Me.dt740_410.O16OpzSeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzCy() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzCyColumn), Me.dt740_410.O16OpzCyColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzCyColumn), value, Me.dt740_410.O16OpzCyColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzEe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzEeColumn), Me.dt740_410.O16OpzEeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzEeColumn), value, Me.dt740_410.O16OpzEeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzLv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzLvColumn), Me.dt740_410.O16OpzLvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzLvColumn), value, Me.dt740_410.O16OpzLvColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzLt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzLtColumn), Me.dt740_410.O16OpzLtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzLtColumn), value, Me.dt740_410.O16OpzLtColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzMt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzMtColumn), Me.dt740_410.O16OpzMtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzMtColumn), value, Me.dt740_410.O16OpzMtColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzPl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzPlColumn), Me.dt740_410.O16OpzPlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzPlColumn), value, Me.dt740_410.O16OpzPlColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzCz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzCzColumn), Me.dt740_410.O16OpzCzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzCzColumn), value, Me.dt740_410.O16OpzCzColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzSk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzSkColumn), Me.dt740_410.O16OpzSkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzSkColumn), value, Me.dt740_410.O16OpzSkColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzSi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzSiColumn), Me.dt740_410.O16OpzSiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzSiColumn), value, Me.dt740_410.O16OpzSiColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzHu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzHuColumn), Me.dt740_410.O16OpzHuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzHuColumn), value, Me.dt740_410.O16OpzHuColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzBG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzBGColumn), Me.dt740_410.O16OpzBGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzBGColumn), value, Me.dt740_410.O16OpzBGColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzRO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzROColumn), Me.dt740_410.O16OpzROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_410.O16OpzROColumn), value, Me.dt740_410.O16OpzROColumn.ColumnName)
            End Set
        End Property

    End Class



End Class

Option Strict Off
Option Explicit On

Imports System


Partial Public Class ds740_119
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_119Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property S531Personale() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531PersonaleColumn), dt740_119.S531PersonaleColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S531PersonaleColumn), value, dt740_119.S531PersonaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S531Personale(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531PersonaleColumn), dt740_119.S531PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531AmmortamentiColumn), dt740_119.S531AmmortamentiColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S531AmmortamentiColumn), value, dt740_119.S531AmmortamentiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S531Ammortamenti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531AmmortamentiColumn), dt740_119.S531AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531AltriCostiColumn), dt740_119.S531AltriCostiColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S531AltriCostiColumn), value, dt740_119.S531AltriCostiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S531AltriCosti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531AltriCostiColumn), dt740_119.S531AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531CostiExtraColumn), dt740_119.S531CostiExtraColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S531CostiExtraColumn), value, dt740_119.S531CostiExtraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S531CostiExtra(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S531CostiExtraColumn), dt740_119.S531CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CodFisForn() As String
            Get
                Return GetFieldString(Me(dt740_119.S531CodFisFornColumn), dt740_119.S531CodFisFornColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S531CodFisFornColumn), value, dt740_119.S531CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S531Comma10b() As String
            Get
                Return GetFieldString(Me(dt740_119.S531Comma10bColumn), dt740_119.S531Comma10bColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S531Comma10bColumn), value, dt740_119.S531Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S532Beni() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532BeniColumn), dt740_119.S532BeniColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S532BeniColumn), value, dt740_119.S532BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S532Beni(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532BeniColumn), dt740_119.S532BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Personale() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532PersonaleColumn), dt740_119.S532PersonaleColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S532PersonaleColumn), value, dt740_119.S532PersonaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S532Personale(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532PersonaleColumn), dt740_119.S532PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532AmmortamentiColumn), dt740_119.S532AmmortamentiColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S532AmmortamentiColumn), value, dt740_119.S532AmmortamentiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S532Ammortamenti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532AmmortamentiColumn), dt740_119.S532AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532AltriCostiColumn), dt740_119.S532AltriCostiColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S532AltriCostiColumn), value, dt740_119.S532AltriCostiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S532AltriCosti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532AltriCostiColumn), dt740_119.S532AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532CostiExtraColumn), dt740_119.S532CostiExtraColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S532CostiExtraColumn), value, dt740_119.S532CostiExtraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S532CostiExtra(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S532CostiExtraColumn), dt740_119.S532CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CodFisForn() As String
            Get
                Return GetFieldString(Me(dt740_119.S532CodFisFornColumn), dt740_119.S532CodFisFornColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S532CodFisFornColumn), value, dt740_119.S532CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S532Comma10b() As String
            Get
                Return GetFieldString(Me(dt740_119.S532Comma10bColumn), dt740_119.S532Comma10bColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S532Comma10bColumn), value, dt740_119.S532Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S11Limitata() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S11LimitataColumn), dt740_119.S11LimitataColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S11LimitataColumn), value, dt740_119.S11LimitataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Limitata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S11LimitataColumn), dt740_119.S11LimitataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S11PienaColumn), dt740_119.S11PienaColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S11PienaColumn), value, dt740_119.S11PienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Piena(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S11PienaColumn), dt740_119.S11PienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler21() As Long
            Get
                Return GetFieldlong(Me(dt740_119.Filler21Column), dt740_119.Filler21Column.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.Filler21Column), value, dt740_119.Filler21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler21(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.Filler21Column), dt740_119.Filler21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37EccRecACEInn() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S37EccRecACEInnColumn), dt740_119.S37EccRecACEInnColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S37EccRecACEInnColumn), value, dt740_119.S37EccRecACEInnColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S37EccRecACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S37EccRecACEInnColumn), dt740_119.S37EccRecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37CodFis() As String
            Get
                Return GetFieldString(Me(dt740_119.S37CodFisColumn), dt740_119.S37CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S37CodFisColumn), value, dt740_119.S37CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S37TotEccRecACEInn() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S37TotEccRecACEInnColumn), dt740_119.S37TotEccRecACEInnColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S37TotEccRecACEInnColumn), value, dt740_119.S37TotEccRecACEInnColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S37TotEccRecACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S37TotEccRecACEInnColumn), dt740_119.S37TotEccRecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347SocialBonus() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SocialBonusColumn), dt740_119.S347SocialBonusColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S347SocialBonusColumn), value, dt740_119.S347SocialBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347SocialBonus(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SocialBonusColumn), dt740_119.S347SocialBonusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347AttFisAda() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347AttFisAdaColumn), dt740_119.S347AttFisAdaColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S347AttFisAdaColumn), value, dt740_119.S347AttFisAdaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347AttFisAda(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347AttFisAdaColumn), dt740_119.S347AttFisAdaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347SisAccInt() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SisAccIntColumn), dt740_119.S347SisAccIntColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S347SisAccIntColumn), value, dt740_119.S347SisAccIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347SisAccInt(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347SisAccIntColumn), dt740_119.S347SisAccIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347BRIDATOR30() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347BRIDATOR30Column), dt740_119.S347BRIDATOR30Column.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S347BRIDATOR30Column), value, dt740_119.S347BRIDATOR30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347BRIDATOR30(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347BRIDATOR30Column), dt740_119.S347BRIDATOR30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347BRIDATOR60() As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347BRIDATOR60Column), dt740_119.S347BRIDATOR60Column.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S347BRIDATOR60Column), value, dt740_119.S347BRIDATOR60Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347BRIDATOR60(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S347BRIDATOR60Column), dt740_119.S347BRIDATOR60Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

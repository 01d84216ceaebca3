Option Strict Off
Option Explicit On

Partial Public Class ds740_696
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_696Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property CostRK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.CostRKColumn), Me.dt740_696.CostRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri41RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri41RKColumn), Me.dt740_696.Oneri41RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri41RKColumn), value, Me.dt740_696.Oneri41RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri41RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri41RKColumn), Me.dt740_696.Oneri41RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri22RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri22RKColumn), Me.dt740_696.Oneri22RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri22RKColumn), value, Me.dt740_696.Oneri22RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri22RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri22RKColumn), Me.dt740_696.Oneri22RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri23RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri23RKColumn), Me.dt740_696.Oneri23RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri23RKColumn), value, Me.dt740_696.Oneri23RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri23RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri23RKColumn), Me.dt740_696.Oneri23RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri24RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri24RKColumn), Me.dt740_696.Oneri24RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri24RKColumn), value, Me.dt740_696.Oneri24RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri24RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri24RKColumn), Me.dt740_696.Oneri24RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri26RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri26RKColumn), Me.dt740_696.Oneri26RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri26RKColumn), value, Me.dt740_696.Oneri26RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri26RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri26RKColumn), Me.dt740_696.Oneri26RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri27RK() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri27RKColumn), Me.dt740_696.Oneri27RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Oneri27RKColumn), value, Me.dt740_696.Oneri27RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oneri27RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Oneri27RKColumn), Me.dt740_696.Oneri27RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleSpet() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpetColumn), Me.dt740_696.TotaleSpetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpetColumn), value, Me.dt740_696.TotaleSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpetColumn), Me.dt740_696.TotaleSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RettaFiglio() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.RettaFiglioColumn), Me.dt740_696.RettaFiglioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.RettaFiglioColumn), value, Me.dt740_696.RettaFiglioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RettaFiglio(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.RettaFiglioColumn), Me.dt740_696.RettaFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercRettaFiglio() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.PercRettaFiglioColumn), Me.dt740_696.PercRettaFiglioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.PercRettaFiglioColumn), value, Me.dt740_696.PercRettaFiglioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercRettaFiglio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.PercRettaFiglioColumn), Me.dt740_696.PercRettaFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodFisFiglio() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_696.CodFisFiglioColumn), Me.dt740_696.CodFisFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_696.CodFisFiglioColumn), value, Me.dt740_696.CodFisFiglioColumn.ColumnName)
            End Set
        End Property

        Public Property DatNasFiglio() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_696.DatNasFiglioColumn), Me.dt740_696.DatNasFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_696.DatNasFiglioColumn), value, Me.dt740_696.DatNasFiglioColumn.ColumnName)
            End Set
        End Property

        Public Property CopyTipo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_696.CopyTipoColumn), Me.dt740_696.CopyTipoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_696.CopyTipoColumn), value, Me.dt740_696.CopyTipoColumn.ColumnName)
            End Set
        End Property

        Public Property SpeseInt() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.SpeseIntColumn), Me.dt740_696.SpeseIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.SpeseIntColumn), value, Me.dt740_696.SpeseIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseInt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.SpeseIntColumn), Me.dt740_696.SpeseIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliSpeInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.AliSpeIntColumn), Me.dt740_696.AliSpeIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.AliSpeIntColumn), value, Me.dt740_696.AliSpeIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliSpeInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.AliSpeIntColumn), Me.dt740_696.AliSpeIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcEC18() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_696.CalcEC18Column), Me.dt740_696.CalcEC18Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_696.CalcEC18Column), value, Me.dt740_696.CalcEC18Column.ColumnName)
            End Set
        End Property

        Public Property TotaleSpesa() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesaColumn), Me.dt740_696.TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpesaColumn), value, Me.dt740_696.TotaleSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesaColumn), Me.dt740_696.TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.AliquotaColumn), Me.dt740_696.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.AliquotaColumn), value, Me.dt740_696.AliquotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.AliquotaColumn), Me.dt740_696.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleSpesa_2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_2Column), Me.dt740_696.TotaleSpesa_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpesa_2Column), value, Me.dt740_696.TotaleSpesa_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleSpesa_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_2Column), Me.dt740_696.TotaleSpesa_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_2Column), Me.dt740_696.Aliquota_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Aliquota_2Column), value, Me.dt740_696.Aliquota_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_2Column), Me.dt740_696.Aliquota_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleSpesa_3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_3Column), Me.dt740_696.TotaleSpesa_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpesa_3Column), value, Me.dt740_696.TotaleSpesa_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleSpesa_3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_3Column), Me.dt740_696.TotaleSpesa_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota_3() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_3Column), Me.dt740_696.Aliquota_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Aliquota_3Column), value, Me.dt740_696.Aliquota_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_3Column), Me.dt740_696.Aliquota_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleSpesa_4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_4Column), Me.dt740_696.TotaleSpesa_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpesa_4Column), value, Me.dt740_696.TotaleSpesa_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleSpesa_4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_4Column), Me.dt740_696.TotaleSpesa_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota_4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_4Column), Me.dt740_696.Aliquota_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_696.Aliquota_4Column), value, Me.dt740_696.Aliquota_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_696.Aliquota_4Column), Me.dt740_696.Aliquota_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleSpesa_5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_5Column), Me.dt740_696.TotaleSpesa_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_696.TotaleSpesa_5Column), value, Me.dt740_696.TotaleSpesa_5Column.ColumnName)
            End Set
        End Property

    End Class

End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property [X4Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4RimbColumn), Me.dt740_012.X4RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X4RimbColumn), value, Me.dt740_012.X4RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X4Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4RimbColumn), Me.dt740_012.X4RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X4Comp] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4CompColumn), Me.dt740_012.X4CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X4CompColumn), value, Me.dt740_012.X4CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X4Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4CompColumn), Me.dt740_012.X4CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X4MaggCred] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4MaggCredColumn), Me.dt740_012.X4MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X4MaggCredColumn), value, Me.dt740_012.X4MaggCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X4MaggCred](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4MaggCredColumn), Me.dt740_012.X4MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X4_DaLC] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4_DaLCColumn), Me.dt740_012.X4_DaLCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X4_DaLCColumn), value, Me.dt740_012.X4_DaLCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X4_DaLC](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X4_DaLCColumn), Me.dt740_012.X4_DaLCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X5Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5DebitoColumn), Me.dt740_012.X5DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X5DebitoColumn), value, Me.dt740_012.X5DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X5Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5DebitoColumn), Me.dt740_012.X5DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X5Ecc] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5EccColumn), Me.dt740_012.X5EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X5EccColumn), value, Me.dt740_012.X5EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X5Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5EccColumn), Me.dt740_012.X5EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X5Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5RimbColumn), Me.dt740_012.X5RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X5RimbColumn), value, Me.dt740_012.X5RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X5Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5RimbColumn), Me.dt740_012.X5RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X5Comp] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5CompColumn), Me.dt740_012.X5CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X5CompColumn), value, Me.dt740_012.X5CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X5Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X5CompColumn), Me.dt740_012.X5CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X6Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6DebitoColumn), Me.dt740_012.X6DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X6DebitoColumn), value, Me.dt740_012.X6DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X6Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6DebitoColumn), Me.dt740_012.X6DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X6Ecc] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6EccColumn), Me.dt740_012.X6EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X6EccColumn), value, Me.dt740_012.X6EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X6Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6EccColumn), Me.dt740_012.X6EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X6Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6RimbColumn), Me.dt740_012.X6RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X6RimbColumn), value, Me.dt740_012.X6RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X6Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6RimbColumn), Me.dt740_012.X6RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X6Comp] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6CompColumn), Me.dt740_012.X6CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X6CompColumn), value, Me.dt740_012.X6CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X6Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X6CompColumn), Me.dt740_012.X6CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X7Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7DebitoColumn), Me.dt740_012.X7DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X7DebitoColumn), value, Me.dt740_012.X7DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X7Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7DebitoColumn), Me.dt740_012.X7DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X7Ecc] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7EccColumn), Me.dt740_012.X7EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X7EccColumn), value, Me.dt740_012.X7EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X7Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7EccColumn), Me.dt740_012.X7EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X7Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7RimbColumn), Me.dt740_012.X7RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X7RimbColumn), value, Me.dt740_012.X7RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X7Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7RimbColumn), Me.dt740_012.X7RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X7Comp] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7CompColumn), Me.dt740_012.X7CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X7CompColumn), value, Me.dt740_012.X7CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X7Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X7CompColumn), Me.dt740_012.X7CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X8Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8DebitoColumn), Me.dt740_012.X8DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X8DebitoColumn), value, Me.dt740_012.X8DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X8Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8DebitoColumn), Me.dt740_012.X8DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X8Ecc] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8EccColumn), Me.dt740_012.X8EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X8EccColumn), value, Me.dt740_012.X8EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X8Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8EccColumn), Me.dt740_012.X8EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X8Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8RimbColumn), Me.dt740_012.X8RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X8RimbColumn), value, Me.dt740_012.X8RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X8Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X8RimbColumn), Me.dt740_012.X8RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X9Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9DebitoColumn), Me.dt740_012.X9DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X9DebitoColumn), value, Me.dt740_012.X9DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X9Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9DebitoColumn), Me.dt740_012.X9DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X9Ecc] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9EccColumn), Me.dt740_012.X9EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X9EccColumn), value, Me.dt740_012.X9EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X9Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9EccColumn), Me.dt740_012.X9EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X9Rimb] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9RimbColumn), Me.dt740_012.X9RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X9RimbColumn), value, Me.dt740_012.X9RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X9Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X9RimbColumn), Me.dt740_012.X9RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [X10Debito] As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X10DebitoColumn), Me.dt740_012.X10DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.X10DebitoColumn), value, Me.dt740_012.X10DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X10Debito](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_012.X10DebitoColumn), Me.dt740_012.X10DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

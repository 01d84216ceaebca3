Partial Public Class ds740_119
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S283CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_119.S283CodFisColumn), Me.dt740_119.S283CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_119.S283CodFisColumn), value, Me.dt740_119.S283CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S283AmmAgev() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283AmmAgevColumn), Me.dt740_119.S283AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S283AmmAgevColumn), value, Me.dt740_119.S283AmmAgevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S283AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283AmmAgevColumn), Me.dt740_119.S283AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S283AmmUtAcc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283AmmUtAccColumn), Me.dt740_119.S283AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S283AmmUtAccColumn), value, Me.dt740_119.S283AmmUtAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S283AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283AmmUtAccColumn), Me.dt740_119.S283AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S283Differenza() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283DifferenzaColumn), Me.dt740_119.S283DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S283DifferenzaColumn), value, Me.dt740_119.S283DifferenzaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S283Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S283DifferenzaColumn), Me.dt740_119.S283DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseRF() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRFColumn), Me.dt740_119.S284ReddEseRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseRFColumn), value, Me.dt740_119.S284ReddEseRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRFColumn), Me.dt740_119.S284ReddEseRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseRG() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRGColumn), Me.dt740_119.S284ReddEseRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseRGColumn), value, Me.dt740_119.S284ReddEseRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRGColumn), Me.dt740_119.S284ReddEseRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseRE() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseREColumn), Me.dt740_119.S284ReddEseREColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseREColumn), value, Me.dt740_119.S284ReddEseREColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseRE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseREColumn), Me.dt740_119.S284ReddEseREColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseRH() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRHColumn), Me.dt740_119.S284ReddEseRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseRHColumn), value, Me.dt740_119.S284ReddEseRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseRHColumn), Me.dt740_119.S284ReddEseRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseAssProRH() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseAssProRHColumn), Me.dt740_119.S284ReddEseAssProRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseAssProRHColumn), value, Me.dt740_119.S284ReddEseAssProRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseAssProRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseAssProRHColumn), Me.dt740_119.S284ReddEseAssProRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284ReddEseFruito() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseFruitoColumn), Me.dt740_119.S284ReddEseFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284ReddEseFruitoColumn), value, Me.dt740_119.S284ReddEseFruitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284ReddEseFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284ReddEseFruitoColumn), Me.dt740_119.S284ReddEseFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284TotAgev() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284TotAgevColumn), Me.dt740_119.S284TotAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284TotAgevColumn), value, Me.dt740_119.S284TotAgevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284TotAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284TotAgevColumn), Me.dt740_119.S284TotAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdRF() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRFColumn), Me.dt740_119.S284PerdRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdRFColumn), value, Me.dt740_119.S284PerdRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRFColumn), Me.dt740_119.S284PerdRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdRG() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRGColumn), Me.dt740_119.S284PerdRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdRGColumn), value, Me.dt740_119.S284PerdRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRGColumn), Me.dt740_119.S284PerdRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdRE() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdREColumn), Me.dt740_119.S284PerdREColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdREColumn), value, Me.dt740_119.S284PerdREColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdRE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdREColumn), Me.dt740_119.S284PerdREColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdRHOrd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRHOrdColumn), Me.dt740_119.S284PerdRHOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdRHOrdColumn), value, Me.dt740_119.S284PerdRHOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdRHOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdRHOrdColumn), Me.dt740_119.S284PerdRHOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdAssProRH() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdAssProRHColumn), Me.dt740_119.S284PerdAssProRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdAssProRHColumn), value, Me.dt740_119.S284PerdAssProRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdAssProRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdAssProRHColumn), Me.dt740_119.S284PerdAssProRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdPienaColumn), Me.dt740_119.S284PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S284PerdPienaColumn), value, Me.dt740_119.S284PerdPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S284PerdPienaColumn), Me.dt740_119.S284PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S301() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S301Column), Me.dt740_119.S301Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S301Column), value, Me.dt740_119.S301Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S301(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S301Column), Me.dt740_119.S301Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S303() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S303Column), Me.dt740_119.S303Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S303Column), value, Me.dt740_119.S303Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S303(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S303Column), Me.dt740_119.S303Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S304() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S304Column), Me.dt740_119.S304Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S304Column), value, Me.dt740_119.S304Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S304(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S304Column), Me.dt740_119.S304Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S305() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S305Column), Me.dt740_119.S305Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S305Column), value, Me.dt740_119.S305Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S305(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S305Column), Me.dt740_119.S305Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S308() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S308Column), Me.dt740_119.S308Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S308Column), value, Me.dt740_119.S308Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S308(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S308Column), Me.dt740_119.S308Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S322() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S322Column), Me.dt740_119.S322Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_119.S322Column), value, Me.dt740_119.S322Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S322(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_119.S322Column), Me.dt740_119.S322Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

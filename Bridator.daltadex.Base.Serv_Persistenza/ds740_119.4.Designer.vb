Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase
    
    Partial Public Class _740_119Row
        Inherits DataRowBase
        
        Public Property Filler03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler03Column), Me.dt740_119.Filler03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler03Column), value, Me.dt740_119.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler03Column), Me.dt740_119.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler04Column), Me.dt740_119.Filler04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler04Column), value, Me.dt740_119.Filler04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler04Column), Me.dt740_119.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler05() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler05Column), Me.dt740_119.Filler05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler05Column), value, Me.dt740_119.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler05Column), Me.dt740_119.Filler05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler06Column), Me.dt740_119.Filler06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler06Column), value, Me.dt740_119.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler06Column), Me.dt740_119.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler07Column), Me.dt740_119.Filler07Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler07Column), value, Me.dt740_119.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler07Column), Me.dt740_119.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler08() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler08Column), Me.dt740_119.Filler08Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler08Column), value, Me.dt740_119.Filler08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler08Column), Me.dt740_119.Filler08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler09Column), Me.dt740_119.Filler09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler09Column), value, Me.dt740_119.Filler09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler09Column), Me.dt740_119.Filler09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37CodFisFiglio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S37CodFisFiglioColumn), Me.dt740_119.S37CodFisFiglioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37CodFisFiglioColumn), value, Me.dt740_119.S37CodFisFiglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property S37RendAttrFiglio() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendAttrFiglioColumn), Me.dt740_119.S37RendAttrFiglioColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37RendAttrFiglioColumn), value, Me.dt740_119.S37RendAttrFiglioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37RendAttrFiglio(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendAttrFiglioColumn), Me.dt740_119.S37RendAttrFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37EccRiportata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37EccRiportataColumn), Me.dt740_119.S37EccRiportataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37EccRiportataColumn), value, Me.dt740_119.S37EccRiportataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37EccRiportata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37EccRiportataColumn), Me.dt740_119.S37EccRiportataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37RendTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendTotColumn), Me.dt740_119.S37RendTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37RendTotColumn), value, Me.dt740_119.S37RendTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37RendTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendTotColumn), Me.dt740_119.S37RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37RendCed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendCedColumn), Me.dt740_119.S37RendCedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37RendCedColumn), value, Me.dt740_119.S37RendCedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37RendCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendCedColumn), Me.dt740_119.S37RendCedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37ReddImpr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37ReddImprColumn), Me.dt740_119.S37ReddImprColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37ReddImprColumn), value, Me.dt740_119.S37ReddImprColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37ReddImpr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37ReddImprColumn), Me.dt740_119.S37ReddImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37TotaleNozio() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37TotaleNozioColumn), Me.dt740_119.S37TotaleNozioColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37TotaleNozioColumn), value, Me.dt740_119.S37TotaleNozioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37TotaleNozio(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37TotaleNozioColumn), Me.dt740_119.S37TotaleNozioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37Nozionale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37NozionaleColumn), Me.dt740_119.S37NozionaleColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37NozionaleColumn), value, Me.dt740_119.S37NozionaleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37Nozionale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37NozionaleColumn), Me.dt740_119.S37NozionaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37RendUt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendUtColumn), Me.dt740_119.S37RendUtColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37RendUtColumn), value, Me.dt740_119.S37RendUtColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37RendUt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37RendUtColumn), Me.dt740_119.S37RendUtColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37EccRip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37EccRipColumn), Me.dt740_119.S37EccRipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37EccRipColumn), value, Me.dt740_119.S37EccRipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S37EccRipColumn), Me.dt740_119.S37EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S37CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S37CodEstColumn), Me.dt740_119.S37CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.S37CodEstColumn), value, Me.dt740_119.S37CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_119.Filler10Column), Me.dt740_119.Filler10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler10Column), value, Me.dt740_119.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler11Column), Me.dt740_119.Filler11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler11Column), value, Me.dt740_119.Filler11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler11Column), Me.dt740_119.Filler11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler12Column), Me.dt740_119.Filler12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler12Column), value, Me.dt740_119.Filler12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler12Column), Me.dt740_119.Filler12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler13Column), Me.dt740_119.Filler13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler13Column), value, Me.dt740_119.Filler13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler13Column), Me.dt740_119.Filler13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler14Column), Me.dt740_119.Filler14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler14Column), value, Me.dt740_119.Filler14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler14Column), Me.dt740_119.Filler14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler15Column), Me.dt740_119.Filler15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_119.Filler15Column), value, Me.dt740_119.Filler15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.Filler15Column), Me.dt740_119.Filler15Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_355
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F55_VarDimCod79() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod79Column), dt740_355.F55_VarDimCod79Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.F55_VarDimCod79Column), value, dt740_355.F55_VarDimCod79Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal79() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal79Column), dt740_355.F55_VarDimVal79Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F55_VarDimVal79Column), value, dt740_355.F55_VarDimVal79Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal79Column), dt740_355.F55_VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod80() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod80Column), dt740_355.F55_VarDimCod80Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.F55_VarDimCod80Column), value, dt740_355.F55_VarDimCod80Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal80() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal80Column), dt740_355.F55_VarDimVal80Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F55_VarDimVal80Column), value, dt740_355.F55_VarDimVal80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal80Column), dt740_355.F55_VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.Filler06Column), dt740_355.Filler06Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.Filler06Column), value, dt740_355.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.Filler07Column), dt740_355.Filler07Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.Filler07Column), value, dt740_355.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.Filler07Column), dt740_355.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod85() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod85Column), dt740_355.F55_VarDimCod85Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.F55_VarDimCod85Column), value, dt740_355.F55_VarDimCod85Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal85Column), dt740_355.F55_VarDimVal85Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F55_VarDimVal85Column), value, dt740_355.F55_VarDimVal85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal85Column), dt740_355.F55_VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod99Column), dt740_355.F55_VarDimCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.F55_VarDimCod99Column), value, dt740_355.F55_VarDimCod99Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal99Column), dt740_355.F55_VarDimVal99Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F55_VarDimVal99Column), value, dt740_355.F55_VarDimVal99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal99Column), dt740_355.F55_VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_AltreVarDimTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_AltreVarDimTOTColumn), dt740_355.F55_AltreVarDimTOTColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F55_AltreVarDimTOTColumn), value, dt740_355.F55_AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F55_AltreVarDimTOTColumn), dt740_355.F55_AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F56_VarDimTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F56_VarDimTOTColumn), dt740_355.F56_VarDimTOTColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F56_VarDimTOTColumn), value, dt740_355.F56_VarDimTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F56_VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F56_VarDimTOTColumn), dt740_355.F56_VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F57_Impatriati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F57_ImpatriatiColumn), dt740_355.F57_ImpatriatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_355.F57_ImpatriatiColumn), value, dt740_355.F57_ImpatriatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property F57_SommaAlg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F57_SommaAlgColumn), dt740_355.F57_SommaAlgColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F57_SommaAlgColumn), value, dt740_355.F57_SommaAlgColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F57_SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F57_SommaAlgColumn), dt740_355.F57_SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F58_ReddPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c1Column), dt740_355.F58_ReddPart_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F58_ReddPart_c1Column), value, dt740_355.F58_ReddPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c1Column), dt740_355.F58_ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F58_ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c2Column), dt740_355.F58_ReddPart_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F58_ReddPart_c2Column), value, dt740_355.F58_ReddPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c2Column), dt740_355.F58_ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F58_ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c3Column), dt740_355.F58_ReddPart_c3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F58_ReddPart_c3Column), value, dt740_355.F58_ReddPart_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_c3Column), dt740_355.F58_ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F58_ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_TOTColumn), dt740_355.F58_ReddPart_TOTColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F58_ReddPart_TOTColumn), value, dt740_355.F58_ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F58_ReddPart_TOTColumn), dt740_355.F58_ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F59_PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_c1Column), dt740_355.F59_PerdPart_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F59_PerdPart_c1Column), value, dt740_355.F59_PerdPart_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F59_PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_c1Column), dt740_355.F59_PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F59_PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_c2Column), dt740_355.F59_PerdPart_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F59_PerdPart_c2Column), value, dt740_355.F59_PerdPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F59_PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_c2Column), dt740_355.F59_PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F59_PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_TOTColumn), dt740_355.F59_PerdPart_TOTColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F59_PerdPart_TOTColumn), value, dt740_355.F59_PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F59_PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F59_PerdPart_TOTColumn), dt740_355.F59_PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F60_PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F60_PerditeNoCompColumn), dt740_355.F60_PerditeNoCompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F60_PerditeNoCompColumn), value, dt740_355.F60_PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F60_PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F60_PerditeNoCompColumn), dt740_355.F60_PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F60_ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F60_ReddLordo_c2Column), dt740_355.F60_ReddLordo_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F60_ReddLordo_c2Column), value, dt740_355.F60_ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F60_ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F60_ReddLordo_c2Column), dt740_355.F60_ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F61_ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F61_ErogLib_c2Column), dt740_355.F61_ErogLib_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_355.F61_ErogLib_c2Column), value, dt740_355.F61_ErogLib_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F61_ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F61_ErogLib_c2Column), dt740_355.F61_ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_035
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_035Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property HContOrd_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.HContOrd_5_CPColumn), Me.dt740_035.HContOrd_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S284c8_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c8_5_CPColumn), Me.dt740_035.S284c8_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S284c8_5_CPColumn), value, Me.dt740_035.S284c8_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c8_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c8_5_CPColumn), Me.dt740_035.S284c8_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S284c9_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c9_5_CPColumn), Me.dt740_035.S284c9_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S284c9_5_CPColumn), value, Me.dt740_035.S284c9_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c9_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c9_5_CPColumn), Me.dt740_035.S284c9_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S284c11_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c11_5_CPColumn), Me.dt740_035.S284c11_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S284c11_5_CPColumn), value, Me.dt740_035.S284c11_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284c11_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S284c11_5_CPColumn), Me.dt740_035.S284c11_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LM_5_CPColumn), Me.dt740_035.LM_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.LM_5_CPColumn), value, Me.dt740_035.LM_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LM_5_CPColumn), Me.dt740_035.LM_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Misura80_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.Misura80_5_CPColumn), Me.dt740_035.Misura80_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.Misura80_5_CPColumn), value, Me.dt740_035.Misura80_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Misura80_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.Misura80_5_CPColumn), Me.dt740_035.Misura80_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9_5_CPColumn), Me.dt740_035.S9_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S9_5_CPColumn), value, Me.dt740_035.S9_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9_5_CPColumn), Me.dt740_035.S9_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIll_5_CPColumn), Me.dt740_035.PerdIll_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.PerdIll_5_CPColumn), value, Me.dt740_035.PerdIll_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIll_5_CPColumn), Me.dt740_035.PerdIll_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ill_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_5_CPColumn), Me.dt740_035.S9Ill_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S9Ill_5_CPColumn), value, Me.dt740_035.S9Ill_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9Ill_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_5_CPColumn), Me.dt740_035.S9Ill_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_5_CPColumn), Me.dt740_035.TotPerdite_5_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.TotPerdite_5_CPColumn), value, Me.dt740_035.TotPerdite_5_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_5_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_5_CPColumn), Me.dt740_035.TotPerdite_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LM_6_CPColumn), Me.dt740_035.LM_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.LM_6_CPColumn), value, Me.dt740_035.LM_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.LM_6_CPColumn), Me.dt740_035.LM_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Misura80_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.Misura80_6_CPColumn), Me.dt740_035.Misura80_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.Misura80_6_CPColumn), value, Me.dt740_035.Misura80_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Misura80_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.Misura80_6_CPColumn), Me.dt740_035.Misura80_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9_6_CPColumn), Me.dt740_035.S9_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S9_6_CPColumn), value, Me.dt740_035.S9_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9_6_CPColumn), Me.dt740_035.S9_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIll_6_CPColumn), Me.dt740_035.PerdIll_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.PerdIll_6_CPColumn), value, Me.dt740_035.PerdIll_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdIll_6_CPColumn), Me.dt740_035.PerdIll_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ill_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_6_CPColumn), Me.dt740_035.S9Ill_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.S9Ill_6_CPColumn), value, Me.dt740_035.S9Ill_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S9Ill_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.S9Ill_6_CPColumn), Me.dt740_035.S9Ill_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_6_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_6_CPColumn), Me.dt740_035.TotPerdite_6_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.TotPerdite_6_CPColumn), value, Me.dt740_035.TotPerdite_6_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_6_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.TotPerdite_6_CPColumn), Me.dt740_035.TotPerdite_6_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdDaF_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdDaF_CPColumn), Me.dt740_035.PerdDaF_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.PerdDaF_CPColumn), value, Me.dt740_035.PerdDaF_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaF_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdDaF_CPColumn), Me.dt740_035.PerdDaF_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdDaG_CP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdDaG_CPColumn), Me.dt740_035.PerdDaG_CPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_035.PerdDaG_CPColumn), value, Me.dt740_035.PerdDaG_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaG_CP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_035.PerdDaG_CPColumn), Me.dt740_035.PerdDaG_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_035.Sys_NumArcColumn), Me.dt740_035.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_035.Sys_NumArcColumn), value, Me.dt740_035.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_035.Sys_IdentityColumn), Me.dt740_035.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Of Integer)(Me.Item(Me.dt740_035.Sys_IdentityColumn), value, Me.dt740_035.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_035.Sys_NumDicColumn), Me.dt740_035.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Of Integer)(Me.Item(Me.dt740_035.Sys_NumDicColumn), value, Me.dt740_035.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

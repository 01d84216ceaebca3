Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property G22_VarDimCod49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod49Column), Me.dt740_358.G22_VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod49Column), value, Me.dt740_358.G22_VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Property G22_VarDimVal49() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal49Column), Me.dt740_358.G22_VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal49Column), value, Me.dt740_358.G22_VarDimVal49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal49Column), Me.dt740_358.G22_VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G22_VarDimCod50() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod50Column), Me.dt740_358.G22_VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod50Column), value, Me.dt740_358.G22_VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Property G22_VarDimVal50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal50Column), Me.dt740_358.G22_VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal50Column), value, Me.dt740_358.G22_VarDimVal50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal50Column), Me.dt740_358.G22_VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G34_ReddEsodati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddEsodatiColumn), Me.dt740_358.G34_ReddEsodatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G34_ReddEsodatiColumn), value, Me.dt740_358.G34_ReddEsodatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G34_ReddEsodati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G34_ReddEsodatiColumn), Me.dt740_358.G34_ReddEsodatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G23_ReddAttTrasf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_ReddAttTrasfColumn), Me.dt740_358.G23_ReddAttTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G23_ReddAttTrasfColumn), value, Me.dt740_358.G23_ReddAttTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G23_ReddAttTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_ReddAttTrasfColumn), Me.dt740_358.G23_ReddAttTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G26_ReddPart_c3A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3AColumn), Me.dt740_358.G26_ReddPart_c3AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c3AColumn), value, Me.dt740_358.G26_ReddPart_c3AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G26_ReddPart_c3A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3AColumn), Me.dt740_358.G26_ReddPart_c3AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G26_ReddPart_c3B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3BColumn), Me.dt740_358.G26_ReddPart_c3BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c3BColumn), value, Me.dt740_358.G26_ReddPart_c3BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G26_ReddPart_c3B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3BColumn), Me.dt740_358.G26_ReddPart_c3BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G26_ReddPart_c3C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3CColumn), Me.dt740_358.G26_ReddPart_c3CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c3CColumn), value, Me.dt740_358.G26_ReddPart_c3CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G26_ReddPart_c3C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G26_ReddPart_c3CColumn), Me.dt740_358.G26_ReddPart_c3CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G26_ReddPart_c3D() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_358.G26_ReddPart_c3DColumn), Me.dt740_358.G26_ReddPart_c3DColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_358.G26_ReddPart_c3DColumn), value, Me.dt740_358.G26_ReddPart_c3DColumn.ColumnName)
            End Set
        End Property

        Public Property G27_PerdPart_c2A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c2AColumn), Me.dt740_358.G27_PerdPart_c2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G27_PerdPart_c2AColumn), value, Me.dt740_358.G27_PerdPart_c2AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G27_PerdPart_c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G27_PerdPart_c2AColumn), Me.dt740_358.G27_PerdPart_c2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G33_ConiugaleCPBc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc1Column), Me.dt740_358.G33_ConiugaleCPBc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G33_ConiugaleCPBc1Column), value, Me.dt740_358.G33_ConiugaleCPBc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc1Column), Me.dt740_358.G33_ConiugaleCPBc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G33_ConiugaleCPBc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc2Column), Me.dt740_358.G33_ConiugaleCPBc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G33_ConiugaleCPBc2Column), value, Me.dt740_358.G33_ConiugaleCPBc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc2Column), Me.dt740_358.G33_ConiugaleCPBc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G33_ConiugaleCPBc3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc3Column), Me.dt740_358.G33_ConiugaleCPBc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_358.G33_ConiugaleCPBc3Column), value, Me.dt740_358.G33_ConiugaleCPBc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G33_ConiugaleCPBc3Column), Me.dt740_358.G33_ConiugaleCPBc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_358.Sys_IdentityColumn), Me.dt740_358.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_358.Sys_IdentityColumn), value, Me.dt740_358.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_358.Sys_ProcessIdColumn), Me.dt740_358.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_358.Sys_ProcessIdColumn), value, Me.dt740_358.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_358.Sys_UserNumberColumn), Me.dt740_358.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_358.Sys_UserNumberColumn), value, Me.dt740_358.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Partial Public Class ds740_138
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_138Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_138 As _740_138DataTable

        Public Overloads Property SpesaOnereOld_21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_21Column), Me.dt740_138.SpesaOnereOld_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_21Column), value, Me.dt740_138.SpesaOnereOld_21Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_21Column), Me.dt740_138.SpesaOnereOld_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_21Column), Me.dt740_138.SpesaOnereCorr_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_21Column), value, Me.dt740_138.SpesaOnereCorr_21Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_21Column), Me.dt740_138.SpesaOnereCorr_21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_22Column), Me.dt740_138.Righi_22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_22Column), value, Me.dt740_138.Righi_22Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_22Column), Me.dt740_138.SpesaOnereOld_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_22Column), value, Me.dt740_138.SpesaOnereOld_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_22Column), Me.dt740_138.SpesaOnereOld_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_22Column), Me.dt740_138.SpesaOnereCorr_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_22Column), value, Me.dt740_138.SpesaOnereCorr_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_22Column), Me.dt740_138.SpesaOnereCorr_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_23() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_23Column), Me.dt740_138.Righi_23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_23Column), value, Me.dt740_138.Righi_23Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_23Column), Me.dt740_138.SpesaOnereOld_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_23Column), value, Me.dt740_138.SpesaOnereOld_23Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_23Column), Me.dt740_138.SpesaOnereOld_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_23Column), Me.dt740_138.SpesaOnereCorr_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_23Column), value, Me.dt740_138.SpesaOnereCorr_23Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_23Column), Me.dt740_138.SpesaOnereCorr_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_24Column), Me.dt740_138.Righi_24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_24Column), value, Me.dt740_138.Righi_24Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_24Column), Me.dt740_138.SpesaOnereOld_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_24Column), value, Me.dt740_138.SpesaOnereOld_24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_24Column), Me.dt740_138.SpesaOnereOld_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_24Column), Me.dt740_138.SpesaOnereCorr_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_24Column), value, Me.dt740_138.SpesaOnereCorr_24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_24Column), Me.dt740_138.SpesaOnereCorr_24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_25Column), Me.dt740_138.Righi_25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_25Column), value, Me.dt740_138.Righi_25Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_25Column), Me.dt740_138.SpesaOnereOld_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_25Column), value, Me.dt740_138.SpesaOnereOld_25Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_25Column), Me.dt740_138.SpesaOnereOld_25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_25Column), Me.dt740_138.SpesaOnereCorr_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_25Column), value, Me.dt740_138.SpesaOnereCorr_25Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_25Column), Me.dt740_138.SpesaOnereCorr_25Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_26Column), Me.dt740_138.Righi_26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_26Column), value, Me.dt740_138.Righi_26Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_26Column), Me.dt740_138.SpesaOnereOld_26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_26Column), value, Me.dt740_138.SpesaOnereOld_26Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_26Column), Me.dt740_138.SpesaOnereOld_26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_26Column), Me.dt740_138.SpesaOnereCorr_26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_26Column), value, Me.dt740_138.SpesaOnereCorr_26Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_26Column), Me.dt740_138.SpesaOnereCorr_26Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_27Column), Me.dt740_138.Righi_27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_27Column), value, Me.dt740_138.Righi_27Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_27Column), Me.dt740_138.SpesaOnereOld_27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_27Column), value, Me.dt740_138.SpesaOnereOld_27Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_27Column), Me.dt740_138.SpesaOnereOld_27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_27Column), Me.dt740_138.SpesaOnereCorr_27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_27Column), value, Me.dt740_138.SpesaOnereCorr_27Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_27Column), Me.dt740_138.SpesaOnereCorr_27Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_28Column), Me.dt740_138.Righi_28Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_28Column), value, Me.dt740_138.Righi_28Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_28Column), Me.dt740_138.SpesaOnereOld_28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_28Column), value, Me.dt740_138.SpesaOnereOld_28Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_28Column), Me.dt740_138.SpesaOnereOld_28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpesaOnereCorr_28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_28Column), Me.dt740_138.SpesaOnereCorr_28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereCorr_28Column), value, Me.dt740_138.SpesaOnereCorr_28Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereCorr_28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_28Column), Me.dt740_138.SpesaOnereCorr_28Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Righi_29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_138.Righi_29Column), Me.dt740_138.Righi_29Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_138.Righi_29Column), value, Me.dt740_138.Righi_29Column.ColumnName)
            End Set
        End Property

        Public Overloads Property SpesaOnereOld_29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_29Column), Me.dt740_138.SpesaOnereOld_29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_138.SpesaOnereOld_29Column), value, Me.dt740_138.SpesaOnereOld_29Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpesaOnereOld_29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_29Column), Me.dt740_138.SpesaOnereOld_29Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

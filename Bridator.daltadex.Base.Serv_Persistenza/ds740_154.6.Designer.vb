Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_154Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property B_11_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_11Column), Me.dt740_154.B_11_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_11_11Column), value, Me.dt740_154.B_11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_11Column), Me.dt740_154.B_11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_11_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_12Column), Me.dt740_154.B_11_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_11_12Column), value, Me.dt740_154.B_11_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_11_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_12Column), Me.dt740_154.B_11_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_11_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_13Column), Me.dt740_154.B_11_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_11_13Column), value, Me.dt740_154.B_11_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_13Column), Me.dt740_154.B_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_11_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_14Column), Me.dt740_154.B_11_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_11_14Column), value, Me.dt740_154.B_11_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_14Column), Me.dt740_154.B_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_11_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_15Column), Me.dt740_154.B_11_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_11_15Column), value, Me.dt740_154.B_11_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_11_15Column), Me.dt740_154.B_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Tot_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_11Column), Me.dt740_154.B_Tot_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Tot_11Column), value, Me.dt740_154.B_Tot_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_11Column), Me.dt740_154.B_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Tot_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_12Column), Me.dt740_154.B_Tot_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Tot_12Column), value, Me.dt740_154.B_Tot_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_12Column), Me.dt740_154.B_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Tot_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_13Column), Me.dt740_154.B_Tot_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Tot_13Column), value, Me.dt740_154.B_Tot_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_13Column), Me.dt740_154.B_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Tot_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_14Column), Me.dt740_154.B_Tot_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Tot_14Column), value, Me.dt740_154.B_Tot_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_14Column), Me.dt740_154.B_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Tot_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_15Column), Me.dt740_154.B_Tot_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Tot_15Column), value, Me.dt740_154.B_Tot_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.B_Tot_15Column), Me.dt740_154.B_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.B_Annota1Column), Me.dt740_154.B_Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Annota1Column), value, Me.dt740_154.B_Annota1Column.ColumnName)
            End Set
        End Property

        Public Property B_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_154.B_Annota2Column), Me.dt740_154.B_Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.B_Annota2Column), value, Me.dt740_154.B_Annota2Column.ColumnName)
            End Set
        End Property

        Public Property Calc_C() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.Calc_CColumn), Me.dt740_154.Calc_CColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C della tabella 740_154", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_154.Calc_CColumn), Value, Me.dt740_154.Calc_CColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property C_GGPeriodo_06() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_06Column), Me.dt740_154.C_GGPeriodo_06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_06Column), value, Me.dt740_154.C_GGPeriodo_06Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_06() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_06Column), Me.dt740_154.C_GGAnnoSol_06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_06Column), value, Me.dt740_154.C_GGAnnoSol_06Column.ColumnName)
            End Set
        End Property

        Public Property C_GGPeriodo_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_07Column), Me.dt740_154.C_GGPeriodo_07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_07Column), value, Me.dt740_154.C_GGPeriodo_07Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_07Column), Me.dt740_154.C_GGAnnoSol_07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_07Column), value, Me.dt740_154.C_GGAnnoSol_07Column.ColumnName)
            End Set
        End Property

        Public Property C_GGPeriodo_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_08Column), Me.dt740_154.C_GGPeriodo_08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_08Column), value, Me.dt740_154.C_GGPeriodo_08Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_08Column), Me.dt740_154.C_GGAnnoSol_08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_08Column), value, Me.dt740_154.C_GGAnnoSol_08Column.ColumnName)
            End Set
        End Property

        Public Property C_GGPeriodo_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_09Column), Me.dt740_154.C_GGPeriodo_09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_09Column), value, Me.dt740_154.C_GGPeriodo_09Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_09Column), Me.dt740_154.C_GGAnnoSol_09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_09Column), value, Me.dt740_154.C_GGAnnoSol_09Column.ColumnName)
            End Set
        End Property

        Public Property C_GGPeriodo_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_10Column), Me.dt740_154.C_GGPeriodo_10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_10Column), value, Me.dt740_154.C_GGPeriodo_10Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_10Column), Me.dt740_154.C_GGAnnoSol_10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_10Column), value, Me.dt740_154.C_GGAnnoSol_10Column.ColumnName)
            End Set
        End Property

        Public Property C_GGPeriodo_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGPeriodo_11Column), Me.dt740_154.C_GGPeriodo_11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGPeriodo_11Column), value, Me.dt740_154.C_GGPeriodo_11Column.ColumnName)
            End Set
        End Property

        Public Property C_GGAnnoSol_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_154.C_GGAnnoSol_11Column), Me.dt740_154.C_GGAnnoSol_11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_GGAnnoSol_11Column), value, Me.dt740_154.C_GGAnnoSol_11Column.ColumnName)
            End Set
        End Property

        Public Property C_Cos5_06() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos5_06Column), Me.dt740_154.C_Cos5_06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_Cos5_06Column), value, Me.dt740_154.C_Cos5_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Cos5_06Column), Me.dt740_154.C_Cos5_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe5_06() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe5_06Column), Me.dt740_154.C_Spe5_06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_Spe5_06Column), value, Me.dt740_154.C_Spe5_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Spe5_06Column), Me.dt740_154.C_Spe5_06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded5_06() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_154.C_Ded5_06Column), Me.dt740_154.C_Ded5_06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_154.C_Ded5_06Column), value, Me.dt740_154.C_Ded5_06Column.ColumnName)
            End Set
        End Property

    End Class

End Class

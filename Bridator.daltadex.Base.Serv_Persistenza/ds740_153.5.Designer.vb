Partial Public Class ds740_153
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_153Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        Public Property AltriReddSep() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_153.AltriReddSepColumn), Me.dt740_153.AltriReddSepColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_153.AltriReddSepColumn), value, Me.dt740_153.AltriReddSepColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriReddSep(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_153.AltriReddSepColumn), Me.dt740_153.AltriReddSepColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCodRedL() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CalcCodRedLColumn), Me.dt740_153.CalcCodRedLColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt740_153.CalcCodRedLColumn), value, Me.dt740_153.CalcCodRedLColumn.ColumnName)
            End Set
        End Property

        Public Property CodRedLavAut() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodRedLavAutColumn), Me.dt740_153.CodRedLavAutColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodRedLavAutColumn), value, Me.dt740_153.CodRedLavAutColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodRedLavAut della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property CodRedL() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodRedLColumn), Me.dt740_153.CodRedLColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodRedLColumn), value, Me.dt740_153.CodRedLColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodRedL della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property CodAltriComp() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodAltriCompColumn), Me.dt740_153.CodAltriCompColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodAltriCompColumn), value, Me.dt740_153.CodAltriCompColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriComp della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property CodAltriReddSep() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodAltriReddSepColumn), Me.dt740_153.CodAltriReddSepColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodAltriReddSepColumn), value, Me.dt740_153.CodAltriReddSepColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriReddSep della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property CodImpAmmLoc() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodImpAmmLocColumn), Me.dt740_153.CodImpAmmLocColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodImpAmmLocColumn), value, Me.dt740_153.CodImpAmmLocColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodImpAmmLoc della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property CodAltriReddAss() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.CodAltriReddAssColumn), Me.dt740_153.CodAltriReddAssColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.CodAltriReddAssColumn), value, Me.dt740_153.CodAltriReddAssColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriReddAss della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1_Cod1() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1_Cod1Column), Me.dt740_153.R1_Cod1Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1_Cod1Column), value, Me.dt740_153.R1_Cod1Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Cod1 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1_Cod2() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1_Cod2Column), Me.dt740_153.R1_Cod2Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1_Cod2Column), value, Me.dt740_153.R1_Cod2Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Cod2 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1_Cod3() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1_Cod3Column), Me.dt740_153.R1_Cod3Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1_Cod3Column), value, Me.dt740_153.R1_Cod3Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Cod3 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1_Cod4() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1_Cod4Column), Me.dt740_153.R1_Cod4Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1_Cod4Column), value, Me.dt740_153.R1_Cod4Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Cod4 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1_Cod5() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1_Cod5Column), Me.dt740_153.R1_Cod5Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1_Cod5Column), value, Me.dt740_153.R1_Cod5Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Cod5 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1B_Cod1() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1B_Cod1Column), Me.dt740_153.R1B_Cod1Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1B_Cod1Column), value, Me.dt740_153.R1B_Cod1Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Cod1 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1B_Cod2() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1B_Cod2Column), Me.dt740_153.R1B_Cod2Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1B_Cod2Column), value, Me.dt740_153.R1B_Cod2Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Cod2 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1B_Cod3() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1B_Cod3Column), Me.dt740_153.R1B_Cod3Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1B_Cod3Column), value, Me.dt740_153.R1B_Cod3Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Cod3 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1B_Cod4() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1B_Cod4Column), Me.dt740_153.R1B_Cod4Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1B_Cod4Column), value, Me.dt740_153.R1B_Cod4Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Cod4 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1B_Cod5() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1B_Cod5Column), Me.dt740_153.R1B_Cod5Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1B_Cod5Column), value, Me.dt740_153.R1B_Cod5Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Cod5 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1C_Cod1() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1C_Cod1Column), Me.dt740_153.R1C_Cod1Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1C_Cod1Column), value, Me.dt740_153.R1C_Cod1Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Cod1 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1C_Cod2() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1C_Cod2Column), Me.dt740_153.R1C_Cod2Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1C_Cod2Column), value, Me.dt740_153.R1C_Cod2Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Cod2 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1C_Cod3() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1C_Cod3Column), Me.dt740_153.R1C_Cod3Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1C_Cod3Column), value, Me.dt740_153.R1C_Cod3Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Cod3 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1C_Cod4() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1C_Cod4Column), Me.dt740_153.R1C_Cod4Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1C_Cod4Column), value, Me.dt740_153.R1C_Cod4Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Cod4 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property R1C_Cod5() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.R1C_Cod5Column), Me.dt740_153.R1C_Cod5Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.R1C_Cod5Column), value, Me.dt740_153.R1C_Cod5Column.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Cod5 della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property SoggIscritto() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.SoggIscrittoColumn), Me.dt740_153.SoggIscrittoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.SoggIscrittoColumn), value, Me.dt740_153.SoggIscrittoColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggIscritto della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

        Public Property ContributiVersati() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.ContributiVersatiColumn), Me.dt740_153.ContributiVersatiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me(Me.dt740_153.ContributiVersatiColumn), value, Me.dt740_153.ContributiVersatiColumn.ColumnName)
                Else
                    MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ContributiVersati della tabella 740_153", value.ToString))
                End If
            End Set
        End Property

    End Class


End Class

Imports System
Imports System.Data

Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property L25() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25Column), dt740_642.L25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L25Column), Value, dt740_642.L25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25Column), dt740_642.L25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L25Bis() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BisColumn), dt740_642.L25BisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L25BisColumn), Value, dt740_642.L25BisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25Bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BisColumn), dt740_642.L25BisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L25BPunto4CU_B() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BPunto4CU_BColumn), dt740_642.L25BPunto4CU_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L25BPunto4CU_BColumn), Value, dt740_642.L25BPunto4CU_BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25BPunto4CU_B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BPunto4CU_BColumn), dt740_642.L25BPunto4CU_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L25BAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L25BAltriDatiColumn), dt740_642.L25BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|5".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L25BAltriDatiColumn), Value, dt740_642.L25BAltriDatiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L25BAltriDati della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L25B() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BColumn), dt740_642.L25BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L25BColumn), Value, dt740_642.L25BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BColumn), dt740_642.L25BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L25BBis() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BBisColumn), dt740_642.L25BBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L25BBisColumn), Value, dt740_642.L25BBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25BBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L25BBisColumn), dt740_642.L25BBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L26_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26_SoggPrevColumn), dt740_642.L26_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_642.L26_SoggPrevColumn), Value, dt740_642.L26_SoggPrevColumn.ColumnName)
            End Set
        End Property

        Public Property L26AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26AltriDatiColumn), dt740_642.L26AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|5".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26AltriDatiColumn), Value, dt740_642.L26AltriDatiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26AltriDati della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26TipoComp() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26TipoCompColumn), dt740_642.L26TipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26TipoCompColumn), Value, dt740_642.L26TipoCompColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26TipoComp della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26Column), dt740_642.L26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L26Column), Value, dt740_642.L26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26Column), dt740_642.L26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L26B_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26B_SoggPrevColumn), dt740_642.L26B_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_642.L26B_SoggPrevColumn), Value, dt740_642.L26B_SoggPrevColumn.ColumnName)
            End Set
        End Property

        Public Property L26BAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26BAltriDatiColumn), dt740_642.L26BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|5".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26BAltriDatiColumn), Value, dt740_642.L26BAltriDatiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26BAltriDati della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26BTipoComp() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26BTipoCompColumn), dt740_642.L26BTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26BTipoCompColumn), Value, dt740_642.L26BTipoCompColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26BTipoComp della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26B() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26BColumn), dt740_642.L26BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L26BColumn), Value, dt740_642.L26BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26BColumn), dt740_642.L26BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L26C_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26C_SoggPrevColumn), dt740_642.L26C_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_642.L26C_SoggPrevColumn), Value, dt740_642.L26C_SoggPrevColumn.ColumnName)
            End Set
        End Property

        Public Property L26CAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26CAltriDatiColumn), dt740_642.L26CAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|5".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26CAltriDatiColumn), Value, dt740_642.L26CAltriDatiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26CAltriDati della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26CTipoComp() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26CTipoCompColumn), dt740_642.L26CTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26CTipoCompColumn), Value, dt740_642.L26CTipoCompColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26CTipoComp della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26C() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26CColumn), dt740_642.L26CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L26CColumn), Value, dt740_642.L26CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26CColumn), dt740_642.L26CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L26D_SoggPrev() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26D_SoggPrevColumn), dt740_642.L26D_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_642.L26D_SoggPrevColumn), Value, dt740_642.L26D_SoggPrevColumn.ColumnName)
            End Set
        End Property

        Public Property L26DAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26DAltriDatiColumn), dt740_642.L26DAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|5".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26DAltriDatiColumn), Value, dt740_642.L26DAltriDatiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26DAltriDati della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26DTipoComp() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26DTipoCompColumn), dt740_642.L26DTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) Then
                    Me.SetField(Me(dt740_642.L26DTipoCompColumn), Value, dt740_642.L26DTipoCompColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26DTipoComp della tabella 740_642", Value.ToString()))
                End If
            End Set
        End Property

        Public Property L26D() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26DColumn), dt740_642.L26DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L26DColumn), Value, dt740_642.L26DColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26D(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L26DColumn), dt740_642.L26DColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L26_ReddCassPrev() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_642.L26_ReddCassPrevColumn), dt740_642.L26_ReddCassPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_642.L26_ReddCassPrevColumn), Value, dt740_642.L26_ReddCassPrevColumn.ColumnName)
            End Set
        End Property

        Public Property ReddAltreCasse() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.ReddAltreCasseColumn), dt740_642.ReddAltreCasseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.ReddAltreCasseColumn), Value, dt740_642.ReddAltreCasseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAltreCasse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.ReddAltreCasseColumn), dt740_642.ReddAltreCasseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L27Punto4CU_C() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L27Punto4CU_CColumn), dt740_642.L27Punto4CU_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L27Punto4CU_CColumn), Value, dt740_642.L27Punto4CU_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L27Punto4CU_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L27Punto4CU_CColumn), dt740_642.L27Punto4CU_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property L27Punto4CU_D() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_642.L27Punto4CU_DColumn), dt740_642.L27Punto4CU_DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_642.L27Punto4CU_DColumn), Value, dt740_642.L27Punto4CU_DColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

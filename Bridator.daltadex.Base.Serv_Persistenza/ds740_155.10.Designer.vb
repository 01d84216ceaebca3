Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_155

    Inherits DataSetBase

    Partial Public Class _740_155Row
        Inherits DataRowBase

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [F_Tot_12]
        '</Summary>
        Public Property F_Tot_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.F_Tot_12Column), dt740_155.F_Tot_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.F_Tot_12Column), value, dt740_155.F_Tot_12Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [F_Tot_12] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property F_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.F_Tot_12Column), dt740_155.F_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [F_Annota1]
        '</Summary>
        Public Property F_Annota1() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_155.F_Annota1Column), dt740_155.F_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_155.F_Annota1Column), value, dt740_155.F_Annota1Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [F_Annota2]
        '</Summary>
        Public Property F_Annota2() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_155.F_Annota2Column), dt740_155.F_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_155.F_Annota2Column), value, dt740_155.F_Annota2Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [Calc_G]
        '</Summary>
        Public Property Calc_G() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.Calc_GColumn), dt740_155.Calc_GColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.Calc_GColumn), value, dt740_155.Calc_GColumn.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Calc_07]
        '</Summary>
        Public Property G_Calc_07() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.G_Calc_07Column), dt740_155.G_Calc_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_07 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.G_Calc_07Column), value, dt740_155.G_Calc_07Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Calc_08]
        '</Summary>
        Public Property G_Calc_08() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.G_Calc_08Column), dt740_155.G_Calc_08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_08 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.G_Calc_08Column), value, dt740_155.G_Calc_08Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Calc_09]
        '</Summary>
        Public Property G_Calc_09() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.G_Calc_09Column), dt740_155.G_Calc_09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_09 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.G_Calc_09Column), value, dt740_155.G_Calc_09Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Calc_10]
        '</Summary>
        Public Property G_Calc_10() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.G_Calc_10Column), dt740_155.G_Calc_10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_10 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.G_Calc_10Column), value, dt740_155.G_Calc_10Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Calc_11]
        '</Summary>
        Public Property G_Calc_11() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.G_Calc_11Column), dt740_155.G_Calc_11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G_Calc_11 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.G_Calc_11Column), value, dt740_155.G_Calc_11Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_07]
        '</Summary>
        Public Property G_Imp_07() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_07Column), dt740_155.G_Imp_07Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Imp_07Column), value, dt740_155.G_Imp_07Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_07] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_07Column), dt740_155.G_Imp_07Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_08]
        '</Summary>
        Public Property G_Imp_08() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_08Column), dt740_155.G_Imp_08Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Imp_08Column), value, dt740_155.G_Imp_08Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_08] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_08Column), dt740_155.G_Imp_08Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_09]
        '</Summary>
        Public Property G_Imp_09() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_09Column), dt740_155.G_Imp_09Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Imp_09Column), value, dt740_155.G_Imp_09Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_09] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_09Column), dt740_155.G_Imp_09Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_10]
        '</Summary>
        Public Property G_Imp_10() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_10Column), dt740_155.G_Imp_10Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Imp_10Column), value, dt740_155.G_Imp_10Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_10] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_10Column), dt740_155.G_Imp_10Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_11]
        '</Summary>
        Public Property G_Imp_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_11Column), dt740_155.G_Imp_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Imp_11Column), value, dt740_155.G_Imp_11Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Imp_11] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Imp_11Column), dt740_155.G_Imp_11Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_11]
        '</Summary>
        Public Property G_Plus_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_11Column), dt740_155.G_Plus_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Plus_11Column), value, dt740_155.G_Plus_11Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_11] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_11Column), dt740_155.G_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_12]
        '</Summary>
        Public Property G_Plus_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_12Column), dt740_155.G_Plus_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Plus_12Column), value, dt740_155.G_Plus_12Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_12] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_12Column), dt740_155.G_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_13]
        '</Summary>
        Public Property G_Plus_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_13Column), dt740_155.G_Plus_13Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Plus_13Column), value, dt740_155.G_Plus_13Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_13] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_13Column), dt740_155.G_Plus_13Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_14]
        '</Summary>
        Public Property G_Plus_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_14Column), dt740_155.G_Plus_14Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Plus_14Column), value, dt740_155.G_Plus_14Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_14] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_14Column), dt740_155.G_Plus_14Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_15]
        '</Summary>
        Public Property G_Plus_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_15Column), dt740_155.G_Plus_15Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_Plus_15Column), value, dt740_155.G_Plus_15Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_Plus_15] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_Plus_15Column), dt740_155.G_Plus_15Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [Calc_G_07]
        '</Summary>
        Public Property Calc_G_07() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.Calc_G_07Column), dt740_155.Calc_G_07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_07 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.Calc_G_07Column), value, dt740_155.Calc_G_07Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_07_11]
        '</Summary>
        Public Property G_07_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_07_11Column), dt740_155.G_07_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_07_11Column), value, dt740_155.G_07_11Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_07_11] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_07_11Column), dt740_155.G_07_11Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [Calc_G_08]
        '</Summary>
        Public Property Calc_G_08() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_155.Calc_G_08Column), dt740_155.Calc_G_08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G_08 della tabella 740_155", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me.Item(dt740_155.Calc_G_08Column), value, dt740_155.Calc_G_08Column.ColumnName)
            End Set
        End Property

        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_08_11]
        '</Summary>
        Public Property G_08_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_08_11Column), dt740_155.G_08_11Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_08_11Column), value, dt740_155.G_08_11Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_08_11] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_08_11Column), dt740_155.G_08_11Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
        '<Summary>
        ' Proprieta' associata al campo: [G_08_12]
        '</Summary>
        Public Property G_08_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_08_12Column), dt740_155.G_08_12Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me.Item(dt740_155.G_08_12Column), value, dt740_155.G_08_12Column.ColumnName)
            End Set
        End Property

        '<Summary>
        ' Proprieta' associata al campo: [G_08_12] che 
        '  presenta anche il parametro "bolNegative" (per 
        '  la gestione dei numeri negativi)
        '</Summary>
        Public ReadOnly Property G_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_155.G_08_12Column), dt740_155.G_08_12Column.ColumnName, bolNegative)
            End Get
        End Property
        '**** *
    End Class


End Class

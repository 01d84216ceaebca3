Option Strict Off
Option Explicit On

Imports System


Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property D_Imp_07(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_07Column), Me.dt740_155.D_Imp_07Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Cod_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.D_Cod_07Column), Me.dt740_155.D_Cod_07Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna D_Cod_07 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.D_Cod_07Column), value, Me.dt740_155.D_Cod_07Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Imp_08() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_08Column), Me.dt740_155.D_Imp_08Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Imp_08Column), value, Me.dt740_155.D_Imp_08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Imp_08(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_08Column), Me.dt740_155.D_Imp_08Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Cod_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.D_Cod_08Column), Me.dt740_155.D_Cod_08Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna D_Cod_08 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.D_Cod_08Column), value, Me.dt740_155.D_Cod_08Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Imp_09() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_09Column), Me.dt740_155.D_Imp_09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Imp_09Column), value, Me.dt740_155.D_Imp_09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Imp_09(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_09Column), Me.dt740_155.D_Imp_09Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Cod_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.D_Cod_09Column), Me.dt740_155.D_Cod_09Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna D_Cod_09 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.D_Cod_09Column), value, Me.dt740_155.D_Cod_09Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Imp_10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_10Column), Me.dt740_155.D_Imp_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Imp_10Column), value, Me.dt740_155.D_Imp_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Imp_10(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_10Column), Me.dt740_155.D_Imp_10Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Cod_10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.D_Cod_10Column), Me.dt740_155.D_Cod_10Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna D_Cod_10 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.D_Cod_10Column), value, Me.dt740_155.D_Cod_10Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Imp_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_11Column), Me.dt740_155.D_Imp_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Imp_11Column), value, Me.dt740_155.D_Imp_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Imp_11(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Imp_11Column), Me.dt740_155.D_Imp_11Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Cod_11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.D_Cod_11Column), Me.dt740_155.D_Cod_11Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna D_Cod_11 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.D_Cod_11Column), value, Me.dt740_155.D_Cod_11Column.ColumnName)
            End Set
        End Property
        
        Public Property D_Plus_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_11Column), Me.dt740_155.D_Plus_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Plus_11Column), value, Me.dt740_155.D_Plus_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Plus_11(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_11Column), Me.dt740_155.D_Plus_11Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Plus_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_12Column), Me.dt740_155.D_Plus_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Plus_12Column), value, Me.dt740_155.D_Plus_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Plus_12(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_12Column), Me.dt740_155.D_Plus_12Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Plus_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_13Column), Me.dt740_155.D_Plus_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Plus_13Column), value, Me.dt740_155.D_Plus_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Plus_13(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_13Column), Me.dt740_155.D_Plus_13Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Plus_14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_14Column), Me.dt740_155.D_Plus_14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Plus_14Column), value, Me.dt740_155.D_Plus_14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Plus_14(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_14Column), Me.dt740_155.D_Plus_14Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_Plus_15() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_15Column), Me.dt740_155.D_Plus_15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_Plus_15Column), value, Me.dt740_155.D_Plus_15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_Plus_15(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_Plus_15Column), Me.dt740_155.D_Plus_15Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property Calc_D_07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.Calc_D_07Column), Me.dt740_155.Calc_D_07Column.ColumnName)
            End Get
            Set
                If (Not ("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D_07 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.Calc_D_07Column), value, Me.dt740_155.Calc_D_07Column.ColumnName)
            End Set
        End Property
        
        Public Property D_07_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_07_11Column), Me.dt740_155.D_07_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_07_11Column), value, Me.dt740_155.D_07_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_07_11(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_07_11Column), Me.dt740_155.D_07_11Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property Calc_D_08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.Calc_D_08Column), Me.dt740_155.Calc_D_08Column.ColumnName)
            End Get
            Set
                If (Not ("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D_08 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.Calc_D_08Column), value, Me.dt740_155.Calc_D_08Column.ColumnName)
            End Set
        End Property
        
        Public Property D_08_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_08_11Column), Me.dt740_155.D_08_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_08_11Column), value, Me.dt740_155.D_08_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_08_11(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_08_11Column), Me.dt740_155.D_08_11Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_08_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_08_12Column), Me.dt740_155.D_08_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_08_12Column), value, Me.dt740_155.D_08_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_08_12(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_08_12Column), Me.dt740_155.D_08_12Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property Calc_D_09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_155.Calc_D_09Column), Me.dt740_155.Calc_D_09Column.ColumnName)
            End Get
            Set
                If (Not ("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D_09 della tabella 740_155",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_155.Calc_D_09Column), value, Me.dt740_155.Calc_D_09Column.ColumnName)
            End Set
        End Property
        
        Public Property D_09_11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_11Column), Me.dt740_155.D_09_11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_09_11Column), value, Me.dt740_155.D_09_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_09_11(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_11Column), Me.dt740_155.D_09_11Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_09_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_12Column), Me.dt740_155.D_09_12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_09_12Column), value, Me.dt740_155.D_09_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_09_12(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_12Column), Me.dt740_155.D_09_12Column.ColumnName,[bolNegative])
            End Get
        End Property
        
        Public Property D_09_13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_13Column), Me.dt740_155.D_09_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_155.D_09_13Column), value, Me.dt740_155.D_09_13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_09_13(ByVal [bolNegative] As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_155.D_09_13Column), Me.dt740_155.D_09_13Column.ColumnName,[bolNegative])
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

  
Partial Public Class ds740_155
      Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
      
      Partial Public Class _740_155Row
          Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
          
          Public ReadOnly Property C_Ded15_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Ded15_11Column), Me.dt740_155.C_Ded15_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Res15_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Res15_11Column), Me.dt740_155.C_Res15_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Res15_11Column), value, Me.dt740_155.C_Res15_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Res15_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Res15_11Column), Me.dt740_155.C_Res15_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Cos25_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Cos25_11Column), Me.dt740_155.C_Cos25_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Cos25_11Column), value, Me.dt740_155.C_Cos25_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Cos25_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Cos25_11Column), Me.dt740_155.C_Cos25_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Spe25_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Spe25_11Column), Me.dt740_155.C_Spe25_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Spe25_11Column), value, Me.dt740_155.C_Spe25_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Spe25_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Spe25_11Column), Me.dt740_155.C_Spe25_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Ded25_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Ded25_11Column), Me.dt740_155.C_Ded25_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Ded25_11Column), value, Me.dt740_155.C_Ded25_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Ded25_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Ded25_11Column), Me.dt740_155.C_Ded25_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Res25_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Res25_11Column), Me.dt740_155.C_Res25_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Res25_11Column), value, Me.dt740_155.C_Res25_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Res25_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Res25_11Column), Me.dt740_155.C_Res25_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property Calc_C_07() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_07Column), Me.dt740_155.Calc_C_07Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_07 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_07Column), value, Me.dt740_155.Calc_C_07Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property Calc_C_08() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_08Column), Me.dt740_155.Calc_C_08Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_08 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_08Column), value, Me.dt740_155.Calc_C_08Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property Calc_C_09() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_09Column), Me.dt740_155.Calc_C_09Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_09 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_09Column), value, Me.dt740_155.Calc_C_09Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property Calc_C_10() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_10Column), Me.dt740_155.Calc_C_10Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_10 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_10Column), value, Me.dt740_155.Calc_C_10Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property Calc_C_11() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_11Column), Me.dt740_155.Calc_C_11Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_11 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_11Column), value, Me.dt740_155.Calc_C_11Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property Calc_C_12() As Short
              Get
                  Return Me.GetFieldShort(MyBase.Item(Me.dt740_155.Calc_C_12Column), Me.dt740_155.Calc_C_12Column.ColumnName)
              End Get
              Set
                  If Not "0|1".Contains(value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_12 della tabella 740_155", value.ToString))
                  Else
                      Me.SetField(MyBase.Item(Me.dt740_155.Calc_C_12Column), value, Me.dt740_155.Calc_C_12Column.ColumnName)
                  End If
              End Set
          End Property
          
          Public Property C_Plus_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_11Column), Me.dt740_155.C_Plus_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_11Column), value, Me.dt740_155.C_Plus_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_11Column), Me.dt740_155.C_Plus_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Plus_12() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_12Column), Me.dt740_155.C_Plus_12Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_12Column), value, Me.dt740_155.C_Plus_12Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_12(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_12Column), Me.dt740_155.C_Plus_12Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Plus_13() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_13Column), Me.dt740_155.C_Plus_13Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_13Column), value, Me.dt740_155.C_Plus_13Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_13(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_13Column), Me.dt740_155.C_Plus_13Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Plus_14() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_14Column), Me.dt740_155.C_Plus_14Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_14Column), value, Me.dt740_155.C_Plus_14Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_14(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_14Column), Me.dt740_155.C_Plus_14Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Plus_15() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_15Column), Me.dt740_155.C_Plus_15Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_15Column), value, Me.dt740_155.C_Plus_15Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_15(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_15Column), Me.dt740_155.C_Plus_15Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_Plus_16() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_16Column), Me.dt740_155.C_Plus_16Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_Plus_16Column), value, Me.dt740_155.C_Plus_16Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_Plus_16(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_Plus_16Column), Me.dt740_155.C_Plus_16Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_07_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_07_11Column), Me.dt740_155.C_07_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_07_11Column), value, Me.dt740_155.C_07_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_07_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_07_11Column), Me.dt740_155.C_07_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_08_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_08_11Column), Me.dt740_155.C_08_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_08_11Column), value, Me.dt740_155.C_08_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_08_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_08_11Column), Me.dt740_155.C_08_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_08_12() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_08_12Column), Me.dt740_155.C_08_12Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_08_12Column), value, Me.dt740_155.C_08_12Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_08_12(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_08_12Column), Me.dt740_155.C_08_12Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_09_11() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_11Column), Me.dt740_155.C_09_11Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_09_11Column), value, Me.dt740_155.C_09_11Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_09_11(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_11Column), Me.dt740_155.C_09_11Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_09_12() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_12Column), Me.dt740_155.C_09_12Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_09_12Column), value, Me.dt740_155.C_09_12Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_09_12(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_12Column), Me.dt740_155.C_09_12Column.ColumnName, bolNegative)
              End Get
          End Property
          
          Public Property C_09_13() As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_13Column), Me.dt740_155.C_09_13Column.ColumnName, False)
              End Get
              Set
                  Me.SetField(MyBase.Item(Me.dt740_155.C_09_13Column), value, Me.dt740_155.C_09_13Column.ColumnName)
              End Set
          End Property
          
          Public ReadOnly Property C_09_13(ByVal bolNegative As Boolean) As Decimal
              Get
                  Return Me.GetFieldDec(MyBase.Item(Me.dt740_155.C_09_13Column), Me.dt740_155.C_09_13Column.ColumnName, bolNegative)
              End Get
          End Property
      End Class
      
  End Class
  

Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
  Inherits DataSetBase

#Region "Definizioni tabelle"
  Partial Public Class _740_221Row
    Inherits DataRowBase

    Public Property F_CodFis9() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_CodFis9Column), dt740_221.F_CodFis9Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_CodFis9Column), value, dt740_221.F_CodFis9Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMes9() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMes9Column), dt740_221.F_NumMes9Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMes9Column), value, dt740_221.F_NumMes9Column.ColumnName)
      End Set
    End Property

    Public Property F_DetrazCalc9() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc9Column), dt740_221.F_DetrazCalc9Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_DetrazCalc9Column), value, dt740_221.F_DetrazCalc9Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_DetrazCalc9(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc9Column), dt740_221.F_DetrazCalc9Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F_FlagDetr9() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_FlagDetr9Column), dt740_221.F_FlagDetr9Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_FlagDetr9Column), value, dt740_221.F_FlagDetr9Column.ColumnName)
      End Set
    End Property

    Public Property F_AffidaCalc9() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_AffidaCalc9Column), dt740_221.F_AffidaCalc9Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_AffidaCalc9Column), value, dt740_221.F_AffidaCalc9Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMesMarMax9() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMesMarMax9Column), dt740_221.F_NumMesMarMax9Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMesMarMax9Column), value, dt740_221.F_NumMesMarMax9Column.ColumnName)
      End Set
    End Property

    Public Property F_Parent10() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_Parent10Column), dt740_221.F_Parent10Column.ColumnName)
      End Get
      Set
        If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent10 della tabella 740_221", value.ToString))
        Else
          Me.SetField(Me(dt740_221.F_Parent10Column), value, dt740_221.F_Parent10Column.ColumnName)
        End If

      End Set
    End Property

    Public Property F_CodFis10() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_CodFis10Column), dt740_221.F_CodFis10Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_CodFis10Column), value, dt740_221.F_CodFis10Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMes10() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMes10Column), dt740_221.F_NumMes10Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMes10Column), value, dt740_221.F_NumMes10Column.ColumnName)
      End Set
    End Property

    Public Property F_DetrazCalc10() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc10Column), dt740_221.F_DetrazCalc10Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_DetrazCalc10Column), value, dt740_221.F_DetrazCalc10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_DetrazCalc10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc10Column), dt740_221.F_DetrazCalc10Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F_FlagDetr10() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_FlagDetr10Column), dt740_221.F_FlagDetr10Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_FlagDetr10Column), value, dt740_221.F_FlagDetr10Column.ColumnName)
      End Set
    End Property

    Public Property F_AffidaCalc10() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_AffidaCalc10Column), dt740_221.F_AffidaCalc10Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_AffidaCalc10Column), value, dt740_221.F_AffidaCalc10Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMesMarMax10() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMesMarMax10Column), dt740_221.F_NumMesMarMax10Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMesMarMax10Column), value, dt740_221.F_NumMesMarMax10Column.ColumnName)
      End Set
    End Property

    Public Property F_Parent11() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_Parent11Column), dt740_221.F_Parent11Column.ColumnName)
      End Get
      Set
        If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent11 della tabella 740_221", value.ToString))
        Else
          Me.SetField(Me(dt740_221.F_Parent11Column), value, dt740_221.F_Parent11Column.ColumnName)
        End If

      End Set
    End Property

    Public Property F_CodFis11() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_CodFis11Column), dt740_221.F_CodFis11Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_CodFis11Column), value, dt740_221.F_CodFis11Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMes11() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMes11Column), dt740_221.F_NumMes11Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMes11Column), value, dt740_221.F_NumMes11Column.ColumnName)
      End Set
    End Property

    Public Property F_DetrazCalc11() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc11Column), dt740_221.F_DetrazCalc11Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_DetrazCalc11Column), value, dt740_221.F_DetrazCalc11Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_DetrazCalc11(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc11Column), dt740_221.F_DetrazCalc11Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F_FlagDetr11() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_FlagDetr11Column), dt740_221.F_FlagDetr11Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_FlagDetr11Column), value, dt740_221.F_FlagDetr11Column.ColumnName)
      End Set
    End Property

    Public Property F_AffidaCalc11() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_AffidaCalc11Column), dt740_221.F_AffidaCalc11Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_AffidaCalc11Column), value, dt740_221.F_AffidaCalc11Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMesMarMax11() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMesMarMax11Column), dt740_221.F_NumMesMarMax11Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMesMarMax11Column), value, dt740_221.F_NumMesMarMax11Column.ColumnName)
      End Set
    End Property

    Public Property F_Parent12() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_Parent12Column), dt740_221.F_Parent12Column.ColumnName)
      End Get
      Set
        If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent12 della tabella 740_221", value.ToString))
        Else
          Me.SetField(Me(dt740_221.F_Parent12Column), value, dt740_221.F_Parent12Column.ColumnName)
        End If

      End Set
    End Property

    Public Property F_CodFis12() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_CodFis12Column), dt740_221.F_CodFis12Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_CodFis12Column), value, dt740_221.F_CodFis12Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMes12() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMes12Column), dt740_221.F_NumMes12Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMes12Column), value, dt740_221.F_NumMes12Column.ColumnName)
      End Set
    End Property

    Public Property F_DetrazCalc12() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc12Column), dt740_221.F_DetrazCalc12Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_DetrazCalc12Column), value, dt740_221.F_DetrazCalc12Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_DetrazCalc12(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc12Column), dt740_221.F_DetrazCalc12Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F_FlagDetr12() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_FlagDetr12Column), dt740_221.F_FlagDetr12Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_FlagDetr12Column), value, dt740_221.F_FlagDetr12Column.ColumnName)
      End Set
    End Property

    Public Property F_AffidaCalc12() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_AffidaCalc12Column), dt740_221.F_AffidaCalc12Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_AffidaCalc12Column), value, dt740_221.F_AffidaCalc12Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMesMarMax12() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMesMarMax12Column), dt740_221.F_NumMesMarMax12Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMesMarMax12Column), value, dt740_221.F_NumMesMarMax12Column.ColumnName)
      End Set
    End Property

    Public Property F_Parent13() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_Parent13Column), dt740_221.F_Parent13Column.ColumnName)
      End Get
      Set
        If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent13 della tabella 740_221", value.ToString))
        Else
          Me.SetField(Me(dt740_221.F_Parent13Column), value, dt740_221.F_Parent13Column.ColumnName)
        End If

      End Set
    End Property

    Public Property F_CodFis13() As String
      Get
        Return Me.GetFieldString(Me(dt740_221.F_CodFis13Column), dt740_221.F_CodFis13Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_CodFis13Column), value, dt740_221.F_CodFis13Column.ColumnName)
      End Set
    End Property

    Public Property F_NumMes13() As Int16
      Get
        Return Me.GetFieldShort(Me(dt740_221.F_NumMes13Column), dt740_221.F_NumMes13Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_NumMes13Column), value, dt740_221.F_NumMes13Column.ColumnName)
      End Set
    End Property

    Public Property F_DetrazCalc13() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc13Column), dt740_221.F_DetrazCalc13Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(dt740_221.F_DetrazCalc13Column), value, dt740_221.F_DetrazCalc13Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_DetrazCalc13(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_221.F_DetrazCalc13Column), dt740_221.F_DetrazCalc13Column.ColumnName, bolNegative)
      End Get
    End Property

  End Class

#End Region

End Class

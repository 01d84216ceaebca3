Option Strict Off
Option Explicit On

Partial Public Class ds740_009
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_009Row
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

    Public Property P14Prezzo() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14PrezzoColumn), Me.dt740_009.P14PrezzoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P14PrezzoColumn), value, Me.dt740_009.P14PrezzoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P14Prezzo(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14PrezzoColumn), Me.dt740_009.P14PrezzoColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property NumIns_P14() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt740_009.NumIns_P14Column), Me.dt740_009.NumIns_P14Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        Me.SetField(Me.Item(Me.dt740_009.NumIns_P14Column), value, Me.dt740_009.NumIns_P14Column.ColumnName)
      End Set
    End Property
    Public Property P14ImportoSucc() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14ImportoSuccColumn), Me.dt740_009.P14ImportoSuccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P14ImportoSuccColumn), value, Me.dt740_009.P14ImportoSuccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P14ImportoSucc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14ImportoSuccColumn), Me.dt740_009.P14ImportoSuccColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P14PrezzoSucc() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14PrezzoSuccColumn), Me.dt740_009.P14PrezzoSuccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P14PrezzoSuccColumn), value, Me.dt740_009.P14PrezzoSuccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P14PrezzoSucc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P14PrezzoSuccColumn), Me.dt740_009.P14PrezzoSuccColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15Calc() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt740_009.P15CalcColumn), Me.dt740_009.P15CalcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me.Item(Me.dt740_009.P15CalcColumn), value, Me.dt740_009.P15CalcColumn.ColumnName)
      End Set
    End Property
    Public Property P15TotSpeSan() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15TotSpeSanColumn), Me.dt740_009.P15TotSpeSanColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15TotSpeSanColumn), value, Me.dt740_009.P15TotSpeSanColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15TotSpeSan(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15TotSpeSanColumn), Me.dt740_009.P15TotSpeSanColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c2() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c2Column), Me.dt740_009.P15c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c2Column), value, Me.dt740_009.P15c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c2Column), Me.dt740_009.P15c2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c3() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c3Column), Me.dt740_009.P15c3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c3Column), value, Me.dt740_009.P15c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c3Column), Me.dt740_009.P15c3Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c4() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c4Column), Me.dt740_009.P15c4Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c4Column), value, Me.dt740_009.P15c4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c4Column), Me.dt740_009.P15c4Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c5() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c5Column), Me.dt740_009.P15c5Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c5Column), value, Me.dt740_009.P15c5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c5Column), Me.dt740_009.P15c5Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c6() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c6Column), Me.dt740_009.P15c6Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c6Column), value, Me.dt740_009.P15c6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c6Column), Me.dt740_009.P15c6Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c7() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c7Column), Me.dt740_009.P15c7Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c7Column), value, Me.dt740_009.P15c7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c7Column), Me.dt740_009.P15c7Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P15c8() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c8Column), Me.dt740_009.P15c8Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P15c8Column), value, Me.dt740_009.P15c8Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P15c8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P15c8Column), Me.dt740_009.P15c8Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P1_19() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P1_19Column), Me.dt740_009.P1_19Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P1_19Column), value, Me.dt740_009.P1_19Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P1_19(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P1_19Column), Me.dt740_009.P1_19Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P21Tot() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21TotColumn), Me.dt740_009.P21TotColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P21TotColumn), value, Me.dt740_009.P21TotColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P21Tot(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21TotColumn), Me.dt740_009.P21TotColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P21Alt() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(Me.dt740_009.P21AltColumn), Me.dt740_009.P21AltColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me.Item(Me.dt740_009.P21AltColumn), value, Me.dt740_009.P21AltColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P21Alt(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(Me.dt740_009.P21AltColumn), Me.dt740_009.P21AltColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P21RO() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21ROColumn), Me.dt740_009.P21ROColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P21ROColumn), value, Me.dt740_009.P21ROColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P21RO(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21ROColumn), Me.dt740_009.P21ROColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P21TotCont() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21TotContColumn), Me.dt740_009.P21TotContColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P21TotContColumn), value, Me.dt740_009.P21TotContColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P21TotCont(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P21TotContColumn), Me.dt740_009.P21TotContColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P22CodFis() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt740_009.P22CodFisColumn), Me.dt740_009.P22CodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me.Item(Me.dt740_009.P22CodFisColumn), value, Me.dt740_009.P22CodFisColumn.ColumnName)
      End Set
    End Property
    Public Property P22() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22Column), Me.dt740_009.P22Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P22Column), value, Me.dt740_009.P22Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P22(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22Column), Me.dt740_009.P22Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P22_3() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22_3Column), Me.dt740_009.P22_3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P22_3Column), value, Me.dt740_009.P22_3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P22_3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22_3Column), Me.dt740_009.P22_3Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P22BCodFis() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt740_009.P22BCodFisColumn), Me.dt740_009.P22BCodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me.Item(Me.dt740_009.P22BCodFisColumn), value, Me.dt740_009.P22BCodFisColumn.ColumnName)
      End Set
    End Property
    Public Property P22B() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22BColumn), Me.dt740_009.P22BColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P22BColumn), value, Me.dt740_009.P22BColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P22B(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22BColumn), Me.dt740_009.P22BColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P22B_3() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22B_3Column), Me.dt740_009.P22B_3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me.Item(Me.dt740_009.P22B_3Column), value, Me.dt740_009.P22B_3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P22B_3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt740_009.P22B_3Column), Me.dt740_009.P22B_3Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P22CCodFis() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt740_009.P22CCodFisColumn), Me.dt740_009.P22CCodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me.Item(Me.dt740_009.P22CCodFisColumn), value, Me.dt740_009.P22CCodFisColumn.ColumnName)
      End Set
    End Property
  End Class

End Class

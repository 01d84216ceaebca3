Partial Public Class ds740_058
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_058Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property LM23c3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c3Column), Me.dt740_058.LM23c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM23c3Column), value, Me.dt740_058.LM23c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM23c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c3Column), Me.dt740_058.LM23c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM23c4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c4Column), Me.dt740_058.LM23c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM23c4Column), value, Me.dt740_058.LM23c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM23c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c4Column), Me.dt740_058.LM23c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM23c5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c5Column), Me.dt740_058.LM23c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM23c5Column), value, Me.dt740_058.LM23c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM23c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM23c5Column), Me.dt740_058.LM23c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM23LavAutImp As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM23LavAutImpColumn), Me.dt740_058.LM23LavAutImpColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23LavAutImp della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM23LavAutImpColumn), value, Me.dt740_058.LM23LavAutImpColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM23Casi As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM23CasiColumn), Me.dt740_058.LM23CasiColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23Casi della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM23CasiColumn), value, Me.dt740_058.LM23CasiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM24c1 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_058.LM24c1Column), Me.dt740_058.LM24c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM24c1Column), value, Me.dt740_058.LM24c1Column.ColumnName)
            End Set
        End Property
        
        Public Property LM24c2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM24c2Column), Me.dt740_058.LM24c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM24c2Column), value, Me.dt740_058.LM24c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM24c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM24c2Column), Me.dt740_058.LM24c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM24c3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c3Column), Me.dt740_058.LM24c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM24c3Column), value, Me.dt740_058.LM24c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM24c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c3Column), Me.dt740_058.LM24c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM24c4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c4Column), Me.dt740_058.LM24c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM24c4Column), value, Me.dt740_058.LM24c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM24c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c4Column), Me.dt740_058.LM24c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM24c5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c5Column), Me.dt740_058.LM24c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM24c5Column), value, Me.dt740_058.LM24c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM24c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM24c5Column), Me.dt740_058.LM24c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM24LavAutImp As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM24LavAutImpColumn), Me.dt740_058.LM24LavAutImpColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24LavAutImp della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM24LavAutImpColumn), value, Me.dt740_058.LM24LavAutImpColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM24Casi As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM24CasiColumn), Me.dt740_058.LM24CasiColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24Casi della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM24CasiColumn), value, Me.dt740_058.LM24CasiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM25c1 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_058.LM25c1Column), Me.dt740_058.LM25c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM25c1Column), value, Me.dt740_058.LM25c1Column.ColumnName)
            End Set
        End Property
        
        Public Property LM25c2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM25c2Column), Me.dt740_058.LM25c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM25c2Column), value, Me.dt740_058.LM25c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM25c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM25c2Column), Me.dt740_058.LM25c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM25c3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c3Column), Me.dt740_058.LM25c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM25c3Column), value, Me.dt740_058.LM25c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM25c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c3Column), Me.dt740_058.LM25c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM25c4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c4Column), Me.dt740_058.LM25c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM25c4Column), value, Me.dt740_058.LM25c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM25c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c4Column), Me.dt740_058.LM25c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM25c5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c5Column), Me.dt740_058.LM25c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM25c5Column), value, Me.dt740_058.LM25c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM25c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM25c5Column), Me.dt740_058.LM25c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM25LavAutImp As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM25LavAutImpColumn), Me.dt740_058.LM25LavAutImpColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25LavAutImp della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM25LavAutImpColumn), value, Me.dt740_058.LM25LavAutImpColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM25Casi As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM25CasiColumn), Me.dt740_058.LM25CasiColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25Casi della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM25CasiColumn), value, Me.dt740_058.LM25CasiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property LM26c1 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_058.LM26c1Column), Me.dt740_058.LM26c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM26c1Column), value, Me.dt740_058.LM26c1Column.ColumnName)
            End Set
        End Property
        
        Public Property LM26c2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM26c2Column), Me.dt740_058.LM26c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM26c2Column), value, Me.dt740_058.LM26c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM26c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_058.LM26c2Column), Me.dt740_058.LM26c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM26c3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c3Column), Me.dt740_058.LM26c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM26c3Column), value, Me.dt740_058.LM26c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM26c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c3Column), Me.dt740_058.LM26c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM26c4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c4Column), Me.dt740_058.LM26c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM26c4Column), value, Me.dt740_058.LM26c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM26c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c4Column), Me.dt740_058.LM26c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM26c5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c5Column), Me.dt740_058.LM26c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_058.LM26c5Column), value, Me.dt740_058.LM26c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM26c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM26c5Column), Me.dt740_058.LM26c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM26LavAutImp As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM26LavAutImpColumn), Me.dt740_058.LM26LavAutImpColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26LavAutImp della tabella 740_058", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_058.LM26LavAutImpColumn), value, Me.dt740_058.LM26LavAutImpColumn.ColumnName)
                End If
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_103
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_103Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property FC37(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC37Column), Me.dt740_103.FC37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC38Perd() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.FC38PerdColumn), Me.dt740_103.FC38PerdColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC38PerdColumn), value, Me.dt740_103.FC38PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property FC38() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC38Column), Me.dt740_103.FC38Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC38Column), value, Me.dt740_103.FC38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC38(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC38Column), Me.dt740_103.FC38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC39() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC39Column), Me.dt740_103.FC39Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC39Column), value, Me.dt740_103.FC39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC39(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC39Column), Me.dt740_103.FC39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcPerd() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_103.CalcPerdColumn), Me.dt740_103.CalcPerdColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcPerd della tabella 740_103", value.ToString()))
                    Return
                End If
                MyBase.SetField(Me(Me.dt740_103.CalcPerdColumn), value, Me.dt740_103.CalcPerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property PerdMisLim() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.PerdMisLimColumn), Me.dt740_103.PerdMisLimColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.PerdMisLimColumn), value, Me.dt740_103.PerdMisLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdMisLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.PerdMisLimColumn), Me.dt740_103.PerdMisLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdMisPiena() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.PerdMisPienaColumn), Me.dt740_103.PerdMisPienaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.PerdMisPienaColumn), value, Me.dt740_103.PerdMisPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdMisPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.PerdMisPienaColumn), Me.dt740_103.PerdMisPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC40c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC40c1Column), Me.dt740_103.FC40c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC40c1Column), value, Me.dt740_103.FC40c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC40c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC40c1Column), Me.dt740_103.FC40c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC40c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC40c2Column), Me.dt740_103.FC40c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC40c2Column), value, Me.dt740_103.FC40c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC40c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC40c2Column), Me.dt740_103.FC40c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC41c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC41c1Column), Me.dt740_103.FC41c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC41c1Column), value, Me.dt740_103.FC41c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC41c1Column), Me.dt740_103.FC41c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC41c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC41c2Column), Me.dt740_103.FC41c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC41c2Column), value, Me.dt740_103.FC41c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC41c2Column), Me.dt740_103.FC41c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c1Column), Me.dt740_103.FC71c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c1Column), value, Me.dt740_103.FC71c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c1Column), Me.dt740_103.FC71c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c2Column), Me.dt740_103.FC71c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c2Column), value, Me.dt740_103.FC71c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c2Column), Me.dt740_103.FC71c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c3Column), Me.dt740_103.FC71c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c3Column), value, Me.dt740_103.FC71c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c3Column), Me.dt740_103.FC71c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c4Column), Me.dt740_103.FC71c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c4Column), value, Me.dt740_103.FC71c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c4Column), Me.dt740_103.FC71c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c5Column), Me.dt740_103.FC71c5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c5Column), value, Me.dt740_103.FC71c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c5Column), Me.dt740_103.FC71c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC71c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c6Column), Me.dt740_103.FC71c6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC71c6Column), value, Me.dt740_103.FC71c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC71c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC71c6Column), Me.dt740_103.FC71c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c1Column), Me.dt740_103.FC72c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c1Column), value, Me.dt740_103.FC72c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c1Column), Me.dt740_103.FC72c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c2Column), Me.dt740_103.FC72c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c2Column), value, Me.dt740_103.FC72c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c2Column), Me.dt740_103.FC72c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c3Column), Me.dt740_103.FC72c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c3Column), value, Me.dt740_103.FC72c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c3Column), Me.dt740_103.FC72c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c4Column), Me.dt740_103.FC72c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c4Column), value, Me.dt740_103.FC72c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c4Column), Me.dt740_103.FC72c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c5Column), Me.dt740_103.FC72c5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c5Column), value, Me.dt740_103.FC72c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c5Column), Me.dt740_103.FC72c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c6Column), Me.dt740_103.FC72c6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c6Column), value, Me.dt740_103.FC72c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c6Column), Me.dt740_103.FC72c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC72c7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c7Column), Me.dt740_103.FC72c7Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC72c7Column), value, Me.dt740_103.FC72c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC72c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC72c7Column), Me.dt740_103.FC72c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC73() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC73Column), Me.dt740_103.FC73Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_103.FC73Column), value, Me.dt740_103.FC73Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

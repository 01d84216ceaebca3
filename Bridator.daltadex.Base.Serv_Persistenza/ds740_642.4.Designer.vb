Partial Public Class ds740_642
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_642Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CalcL15CRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.CalcL15CRedColumn), Me.dt740_642.CalcL15CRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.CalcL15CRedColumn), value, Me.dt740_642.CalcL15CRedColumn.ColumnName)
            End Set
        End Property
        
        Public Property L15CAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L15CAltriDatiColumn), Me.dt740_642.L15CAltriDatiColumn.ColumnName)
            End Get
            Set
                If Not "0|5|6|7".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna L15CAltriDati della tabella 740_642")
                    Exit Property
                End If
                
                Me.SetField(Me(Me.dt740_642.L15CAltriDatiColumn), value, Me.dt740_642.L15CAltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property L15CRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CRedColumn), Me.dt740_642.L15CRedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15CRedColumn), value, Me.dt740_642.L15CRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15CRed(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CRedColumn), Me.dt740_642.L15CRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15CRedBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CRedBisColumn), Me.dt740_642.L15CRedBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15CRedBisColumn), value, Me.dt740_642.L15CRedBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15CRedBis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CRedBisColumn), Me.dt740_642.L15CRedBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15CSpe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CSpeColumn), Me.dt740_642.L15CSpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15CSpeColumn), value, Me.dt740_642.L15CSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15CSpe(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15CSpeColumn), Me.dt740_642.L15CSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DPunto4CU_M() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_MColumn), Me.dt740_642.L15DPunto4CU_MColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DPunto4CU_MColumn), value, Me.dt740_642.L15DPunto4CU_MColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DPunto4CU_M(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_MColumn), Me.dt740_642.L15DPunto4CU_MColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DPunto4CU_M2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_M2Column), Me.dt740_642.L15DPunto4CU_M2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DPunto4CU_M2Column), value, Me.dt740_642.L15DPunto4CU_M2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DPunto4CU_M2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_M2Column), Me.dt740_642.L15DPunto4CU_M2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DPunto4CU_O() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_OColumn), Me.dt740_642.L15DPunto4CU_OColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DPunto4CU_OColumn), value, Me.dt740_642.L15DPunto4CU_OColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DPunto4CU_O(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DPunto4CU_OColumn), Me.dt740_642.L15DPunto4CU_OColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DAltriComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DAltriCompColumn), Me.dt740_642.L15DAltriCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DAltriCompColumn), value, Me.dt740_642.L15DAltriCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DAltriComp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DAltriCompColumn), Me.dt740_642.L15DAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SoggPrevD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.SoggPrevDColumn), Me.dt740_642.SoggPrevDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.SoggPrevDColumn), value, Me.dt740_642.SoggPrevDColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcL15DRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.CalcL15DRedColumn), Me.dt740_642.CalcL15DRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.CalcL15DRedColumn), value, Me.dt740_642.CalcL15DRedColumn.ColumnName)
            End Set
        End Property
        
        Public Property L15DAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L15DAltriDatiColumn), Me.dt740_642.L15DAltriDatiColumn.ColumnName)
            End Get
            Set
                If Not "0|5|6|7".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna L15DAltriDati della tabella 740_642")
                    Exit Property
                End If
                
                Me.SetField(Me(Me.dt740_642.L15DAltriDatiColumn), value, Me.dt740_642.L15DAltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property L15DRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DRedColumn), Me.dt740_642.L15DRedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DRedColumn), value, Me.dt740_642.L15DRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DRed(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DRedColumn), Me.dt740_642.L15DRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DRedBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DRedBisColumn), Me.dt740_642.L15DRedBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DRedBisColumn), value, Me.dt740_642.L15DRedBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DRedBis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DRedBisColumn), Me.dt740_642.L15DRedBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15DSpe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DSpeColumn), Me.dt740_642.L15DSpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L15DSpeColumn), value, Me.dt740_642.L15DSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15DSpe(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L15DSpeColumn), Me.dt740_642.L15DSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16Punto4CU_M1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16Punto4CU_M1Column), Me.dt740_642.L16Punto4CU_M1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16Punto4CU_M1Column), value, Me.dt740_642.L16Punto4CU_M1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Punto4CU_M1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16Punto4CU_M1Column), Me.dt740_642.L16Punto4CU_M1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16Punto4CU_O1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16Punto4CU_O1Column), Me.dt740_642.L16Punto4CU_O1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16Punto4CU_O1Column), value, Me.dt740_642.L16Punto4CU_O1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Punto4CU_O1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16Punto4CU_O1Column), Me.dt740_642.L16Punto4CU_O1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L16AltriDatiColumn), Me.dt740_642.L16AltriDatiColumn.ColumnName)
            End Get
            Set
                If Not "0|5".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna L16AltriDati della tabella 740_642")
                    Exit Property
                End If
                
                Me.SetField(Me(Me.dt740_642.L16AltriDatiColumn), value, Me.dt740_642.L16AltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property L16Red() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16RedColumn), Me.dt740_642.L16RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16RedColumn), value, Me.dt740_642.L16RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Red(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16RedColumn), Me.dt740_642.L16RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16RedBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16RedBisColumn), Me.dt740_642.L16RedBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16RedBisColumn), value, Me.dt740_642.L16RedBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16RedBis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16RedBisColumn), Me.dt740_642.L16RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16Spe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16SpeColumn), Me.dt740_642.L16SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16SpeColumn), value, Me.dt740_642.L16SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Spe(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16SpeColumn), Me.dt740_642.L16SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16BPunto4CU_M1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16BPunto4CU_M1Column), Me.dt740_642.L16BPunto4CU_M1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16BPunto4CU_M1Column), value, Me.dt740_642.L16BPunto4CU_M1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16BPunto4CU_M1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16BPunto4CU_M1Column), Me.dt740_642.L16BPunto4CU_M1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16BPunto4CU_O1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16BPunto4CU_O1Column), Me.dt740_642.L16BPunto4CU_O1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L16BPunto4CU_O1Column), value, Me.dt740_642.L16BPunto4CU_O1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16BPunto4CU_O1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L16BPunto4CU_O1Column), Me.dt740_642.L16BPunto4CU_O1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16BAltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L16BAltriDatiColumn), Me.dt740_642.L16BAltriDatiColumn.ColumnName)
            End Get
            Set
                If Not "0|5".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna L16BAltriDati della tabella 740_642")
                    Exit Property
                End If
                
                Me.SetField(Me(Me.dt740_642.L16BAltriDatiColumn), value, Me.dt740_642.L16BAltriDatiColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

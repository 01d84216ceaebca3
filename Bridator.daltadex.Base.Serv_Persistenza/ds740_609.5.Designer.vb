Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.FLAGColumn), Me.dt740_609.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.FLAGColumn), value, Me.dt740_609.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.DatVarColumn), Me.dt740_609.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.DatVarColumn), value, Me.dt740_609.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.OraVarColumn), Me.dt740_609.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.OraVarColumn), value, Me.dt740_609.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.FlagEditColumn), Me.dt740_609.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.FlagEditColumn), value, Me.dt740_609.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.ChiavePadreColumn), Me.dt740_609.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.ChiavePadreColumn), value, Me.dt740_609.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.ChiaveCustomColumn), Me.dt740_609.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.ChiaveCustomColumn), value, Me.dt740_609.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_P() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.Calc_PColumn), Me.dt740_609.Calc_PColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.Calc_PColumn), value, Me.dt740_609.Calc_PColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.ForzaQuadroColumn), Me.dt740_609.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.ForzaQuadroColumn), value, Me.dt740_609.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.ProvenienzaColumn), Me.dt740_609.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.ProvenienzaColumn), value, Me.dt740_609.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1DiCui1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P1DiCui1Column), Me.dt740_609.P1DiCui1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P1DiCui1Column), value, Me.dt740_609.P1DiCui1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P1DiCui1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P1DiCui1Column), Me.dt740_609.P1DiCui1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P1Cal() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P1CalColumn), Me.dt740_609.P1CalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P1CalColumn), value, Me.dt740_609.P1CalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P1Cal(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P1CalColumn), Me.dt740_609.P1CalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P2Dic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P2DicColumn), Me.dt740_609.P2DicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P2DicColumn), value, Me.dt740_609.P2DicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P2Dic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P2DicColumn), Me.dt740_609.P2DicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P2Spe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P2SpeColumn), Me.dt740_609.P2SpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P2SpeColumn), value, Me.dt740_609.P2SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P2Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P2SpeColumn), Me.dt740_609.P2SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P3Dis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P3DisColumn), Me.dt740_609.P3DisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P3DisColumn), value, Me.dt740_609.P3DisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P3Dis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P3DisColumn), Me.dt740_609.P3DisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P3Column), Me.dt740_609.P3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P3Column), value, Me.dt740_609.P3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P3Column), Me.dt740_609.P3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Rata() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P4RataColumn), Me.dt740_609.P4RataColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata della tabella 740_609", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_609.P4RataColumn), value, Me.dt740_609.P4RataColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P4Rim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4RimColumn), Me.dt740_609.P4RimColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4RimColumn), value, Me.dt740_609.P4RimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Rim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4RimColumn), Me.dt740_609.P4RimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Dic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4DicColumn), Me.dt740_609.P4DicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4DicColumn), value, Me.dt740_609.P4DicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Dic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4DicColumn), Me.dt740_609.P4DicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_609.P4AliColumn), Me.dt740_609.P4AliColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4AliColumn), value, Me.dt740_609.P4AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_609.P4AliColumn), Me.dt740_609.P4AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4DiffFlag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P4DiffFlagColumn), Me.dt740_609.P4DiffFlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4DiffFlagColumn), value, Me.dt740_609.P4DiffFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property P4Diff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4DiffColumn), Me.dt740_609.P4DiffColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4DiffColumn), value, Me.dt740_609.P4DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4DiffColumn), Me.dt740_609.P4DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Spe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4SpeColumn), Me.dt740_609.P4SpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4SpeColumn), value, Me.dt740_609.P4SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4SpeColumn), Me.dt740_609.P4SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Rata_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P4Rata_2Column), Me.dt740_609.P4Rata_2Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_2 della tabella 740_609", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_609.P4Rata_2Column), value, Me.dt740_609.P4Rata_2Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P4Rim_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4Rim_2Column), Me.dt740_609.P4Rim_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4Rim_2Column), value, Me.dt740_609.P4Rim_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Rim_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4Rim_2Column), Me.dt740_609.P4Rim_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Dic_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4Dic_2Column), Me.dt740_609.P4Dic_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4Dic_2Column), value, Me.dt740_609.P4Dic_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Dic_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4Dic_2Column), Me.dt740_609.P4Dic_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4Ali_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_609.P4Ali_2Column), Me.dt740_609.P4Ali_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4Ali_2Column), value, Me.dt740_609.P4Ali_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4Ali_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_609.P4Ali_2Column), Me.dt740_609.P4Ali_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4DiffFlag_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P4DiffFlag_2Column), Me.dt740_609.P4DiffFlag_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4DiffFlag_2Column), value, Me.dt740_609.P4DiffFlag_2Column.ColumnName)
            End Set
        End Property
        
        Public Property P4Diff_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P4Diff_2Column), Me.dt740_609.P4Diff_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P4Diff_2Column), value, Me.dt740_609.P4Diff_2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

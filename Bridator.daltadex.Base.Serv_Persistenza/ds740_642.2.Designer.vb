Partial Public Class ds740_642
    Inherits Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_642Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_642 As _740_642DataTable
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.DatVarColumn), Me.dt740_642.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.DatVarColumn), Value, Me.dt740_642.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.OraVarColumn), Me.dt740_642.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.OraVarColumn), Value, Me.dt740_642.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.FlagEditColumn), Me.dt740_642.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.FlagEditColumn), Value, Me.dt740_642.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.ChiavePadreColumn), Me.dt740_642.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.ChiavePadreColumn), Value, Me.dt740_642.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.ChiaveCustomColumn), Me.dt740_642.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.ChiaveCustomColumn), Value, Me.dt740_642.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.ProvenienzaColumn), Me.dt740_642.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.ProvenienzaColumn), Value, Me.dt740_642.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_642.ForzaQuadroColumn), Me.dt740_642.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_642.ForzaQuadroColumn), Value, Me.dt740_642.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatiModCU() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.DatiModCUColumn), Me.dt740_642.DatiModCUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.DatiModCUColumn), Value, Me.dt740_642.DatiModCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_L() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.Calc_LColumn), Me.dt740_642.Calc_LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.Calc_LColumn), Value, Me.dt740_642.Calc_LColumn.ColumnName)
            End Set
        End Property
        
        Public Property L1Tipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.L1TipoColumn), Me.dt740_642.L1TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1Tipo della tabella 740_642", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.L1TipoColumn), Value, Me.dt740_642.L1TipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property L1Uti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1UtiColumn), Me.dt740_642.L1UtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1UtiColumn), Value, Me.dt740_642.L1UtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1Uti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1UtiColumn), Me.dt740_642.L1UtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1Red() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1RedColumn), Me.dt740_642.L1RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1RedColumn), Value, Me.dt740_642.L1RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1RedColumn), Me.dt740_642.L1RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1Rit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1RitColumn), Me.dt740_642.L1RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1RitColumn), Value, Me.dt740_642.L1RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1RitColumn), Me.dt740_642.L1RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1BTipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.L1BTipoColumn), Me.dt740_642.L1BTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1BTipo della tabella 740_642", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.L1BTipoColumn), Value, Me.dt740_642.L1BTipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property L1BUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BUtiColumn), Me.dt740_642.L1BUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1BUtiColumn), Value, Me.dt740_642.L1BUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1BUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BUtiColumn), Me.dt740_642.L1BUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1BRed() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BRedColumn), Me.dt740_642.L1BRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1BRedColumn), Value, Me.dt740_642.L1BRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BRedColumn), Me.dt740_642.L1BRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1BRit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BRitColumn), Me.dt740_642.L1BRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1BRitColumn), Value, Me.dt740_642.L1BRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1BRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1BRitColumn), Me.dt740_642.L1BRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1CTipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.L1CTipoColumn), Me.dt740_642.L1CTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1CTipo della tabella 740_642", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.L1CTipoColumn), Value, Me.dt740_642.L1CTipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property L1CUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CUtiColumn), Me.dt740_642.L1CUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1CUtiColumn), Value, Me.dt740_642.L1CUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1CUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CUtiColumn), Me.dt740_642.L1CUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1CRed() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CRedColumn), Me.dt740_642.L1CRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1CRedColumn), Value, Me.dt740_642.L1CRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1CRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CRedColumn), Me.dt740_642.L1CRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1CRit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CRitColumn), Me.dt740_642.L1CRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1CRitColumn), Value, Me.dt740_642.L1CRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1CRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1CRitColumn), Me.dt740_642.L1CRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1DTipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.L1DTipoColumn), Me.dt740_642.L1DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1DTipo della tabella 740_642", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.L1DTipoColumn), Value, Me.dt740_642.L1DTipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property L1DUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DUtiColumn), Me.dt740_642.L1DUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1DUtiColumn), Value, Me.dt740_642.L1DUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1DUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DUtiColumn), Me.dt740_642.L1DUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1DRed() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DRedColumn), Me.dt740_642.L1DRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1DRedColumn), Value, Me.dt740_642.L1DRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1DRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DRedColumn), Me.dt740_642.L1DRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1DRit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DRitColumn), Me.dt740_642.L1DRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1DRitColumn), Value, Me.dt740_642.L1DRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1DRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1DRitColumn), Me.dt740_642.L1DRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L1ETipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_642.L1ETipoColumn), Me.dt740_642.L1ETipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1ETipo della tabella 740_642", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_642.L1ETipoColumn), Value, Me.dt740_642.L1ETipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property L1EUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1EUtiColumn), Me.dt740_642.L1EUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_642.L1EUtiColumn), Value, Me.dt740_642.L1EUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1EUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_642.L1EUtiColumn), Me.dt740_642.L1EUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

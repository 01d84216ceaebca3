Option Strict Off
Option Explicit On

Partial Public Class ds740_642
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_642Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property L16BRed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BRedColumn), Me.dt740_642.L16BRedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L16BRedColumn), value, Me.dt740_642.L16BRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L16BRed](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BRedColumn), Me.dt740_642.L16BRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16BRedBis() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BRedBisColumn), Me.dt740_642.L16BRedBisColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L16BRedBisColumn), value, Me.dt740_642.L16BRedBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L16BRedBis](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BRedBisColumn), Me.dt740_642.L16BRedBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16BSpe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BSpeColumn), Me.dt740_642.L16BSpeColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L16BSpeColumn), value, Me.dt740_642.L16BSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L16BSpe](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L16BSpeColumn), Me.dt740_642.L16BSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L17Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L17RedColumn), Me.dt740_642.L17RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L17RedColumn), value, Me.dt740_642.L17RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L17Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L17RedColumn), Me.dt740_642.L17RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L17Spe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L17SpeColumn), Me.dt740_642.L17SpeColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L17SpeColumn), value, Me.dt740_642.L17SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L17Spe](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L17SpeColumn), Me.dt740_642.L17SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L18Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L18RedColumn), Me.dt740_642.L18RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L18RedColumn), value, Me.dt740_642.L18RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L18Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L18RedColumn), Me.dt740_642.L18RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L18Spe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L18SpeColumn), Me.dt740_642.L18SpeColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L18SpeColumn), value, Me.dt740_642.L18SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L18Spe](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L18SpeColumn), Me.dt740_642.L18SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L19Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L19RedColumn), Me.dt740_642.L19RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L19RedColumn), value, Me.dt740_642.L19RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L19Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L19RedColumn), Me.dt740_642.L19RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L20CURitenute() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20CURitenuteColumn), Me.dt740_642.L20CURitenuteColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L20CURitenuteColumn), value, Me.dt740_642.L20CURitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L20CURitenute](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20CURitenuteColumn), Me.dt740_642.L20CURitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L20AltreRit() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20AltreRitColumn), Me.dt740_642.L20AltreRitColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L20AltreRitColumn), value, Me.dt740_642.L20AltreRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L20AltreRit](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20AltreRitColumn), Me.dt740_642.L20AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L20Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20RedColumn), Me.dt740_642.L20RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L20RedColumn), value, Me.dt740_642.L20RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L20Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L20RedColumn), Me.dt740_642.L20RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_L_IIB() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.Calc_L_IIBColumn), Me.dt740_642.Calc_L_IIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.Calc_L_IIBColumn), value, Me.dt740_642.Calc_L_IIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property L21Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L21RedColumn), Me.dt740_642.L21RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L21RedColumn), value, Me.dt740_642.L21RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L21Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L21RedColumn), Me.dt740_642.L21RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L21RedCampione() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L21RedCampioneColumn), Me.dt740_642.L21RedCampioneColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L21RedCampioneColumn), value, Me.dt740_642.L21RedCampioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L21RedCampione](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L21RedCampioneColumn), Me.dt740_642.L21RedCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L22Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L22RedColumn), Me.dt740_642.L22RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L22RedColumn), value, Me.dt740_642.L22RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L22Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L22RedColumn), Me.dt740_642.L22RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L22Spe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L22SpeColumn), Me.dt740_642.L22SpeColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L22SpeColumn), value, Me.dt740_642.L22SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L22Spe](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L22SpeColumn), Me.dt740_642.L22SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L23Red() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L23RedColumn), Me.dt740_642.L23RedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L23RedColumn), value, Me.dt740_642.L23RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L23Red](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L23RedColumn), Me.dt740_642.L23RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L23Spe() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L23SpeColumn), Me.dt740_642.L23SpeColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L23SpeColumn), value, Me.dt740_642.L23SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L23Spe](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L23SpeColumn), Me.dt740_642.L23SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L24Redc1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L24Redc1Column), Me.dt740_642.L24Redc1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L24Redc1Column), value, Me.dt740_642.L24Redc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L24Redc1](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L24Redc1Column), Me.dt740_642.L24Redc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L24Redc3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L24Redc3Column), Me.dt740_642.L24Redc3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L24Redc3Column), value, Me.dt740_642.L24Redc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L24Redc3](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L24Redc3Column), Me.dt740_642.L24Redc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuotaCampione() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.QuotaCampioneColumn), Me.dt740_642.QuotaCampioneColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.QuotaCampioneColumn), value, Me.dt740_642.QuotaCampioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [QuotaCampione](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.QuotaCampioneColumn), Me.dt740_642.QuotaCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_L_III() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.Calc_L_IIIColumn), Me.dt740_642.Calc_L_IIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.Calc_L_IIIColumn), value, Me.dt740_642.Calc_L_IIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property L25Punto4CU_B() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L25Punto4CU_BColumn), Me.dt740_642.L25Punto4CU_BColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_642.L25Punto4CU_BColumn), value, Me.dt740_642.L25Punto4CU_BColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [L25Punto4CU_B](bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_642.L25Punto4CU_BColumn), Me.dt740_642.L25Punto4CU_BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L25AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_642.L25AltriDatiColumn), Me.dt740_642.L25AltriDatiColumn.ColumnName)
            End Get
            Set
                If Not "0|5".Contains(value.ToString)
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L25AltriDati della tabella 740_642",value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_642.L25AltriDatiColumn), value, Me.dt740_642.L25AltriDatiColumn.ColumnName)
                End If
            
            End Set
        End Property
        
    End Class
    
End Class

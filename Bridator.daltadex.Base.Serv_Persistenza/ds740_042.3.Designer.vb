Option Strict Off
Option Explicit On

Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_042 As _740_042DataTable
        
        Public ReadOnly Property L1EUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1EUtiColumn), Me.dt740_042.L1EUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1ERed.
        '''</summary>
        Public Property L1ERed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1ERedColumn), Me.dt740_042.L1ERedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1ERedColumn), value, Me.dt740_042.L1ERedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1ERed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1ERedColumn), Me.dt740_042.L1ERedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1ERit.
        '''</summary>
        Public Property L1ERit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1ERitColumn), Me.dt740_042.L1ERitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1ERitColumn), value, Me.dt740_042.L1ERitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1ERit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1ERitColumn), Me.dt740_042.L1ERitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1FTipo.
        '''</summary>
        Public Property L1FTipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L1FTipoColumn), Me.dt740_042.L1FTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1FTipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L1FTipoColumn), value, Me.dt740_042.L1FTipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1FUti.
        '''</summary>
        Public Property L1FUti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FUtiColumn), Me.dt740_042.L1FUtiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1FUtiColumn), value, Me.dt740_042.L1FUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1FUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FUtiColumn), Me.dt740_042.L1FUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1FRed.
        '''</summary>
        Public Property L1FRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FRedColumn), Me.dt740_042.L1FRedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1FRedColumn), value, Me.dt740_042.L1FRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1FRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FRedColumn), Me.dt740_042.L1FRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1FRit.
        '''</summary>
        Public Property L1FRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FRitColumn), Me.dt740_042.L1FRitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1FRitColumn), value, Me.dt740_042.L1FRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1FRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1FRitColumn), Me.dt740_042.L1FRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1GTipo.
        '''</summary>
        Public Property L1GTipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L1GTipoColumn), Me.dt740_042.L1GTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1GTipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L1GTipoColumn), value, Me.dt740_042.L1GTipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1GUti.
        '''</summary>
        Public Property L1GUti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GUtiColumn), Me.dt740_042.L1GUtiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1GUtiColumn), value, Me.dt740_042.L1GUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1GUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GUtiColumn), Me.dt740_042.L1GUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1GRed.
        '''</summary>
        Public Property L1GRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GRedColumn), Me.dt740_042.L1GRedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1GRedColumn), value, Me.dt740_042.L1GRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1GRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GRedColumn), Me.dt740_042.L1GRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1GRit.
        '''</summary>
        Public Property L1GRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GRitColumn), Me.dt740_042.L1GRitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1GRitColumn), value, Me.dt740_042.L1GRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1GRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1GRitColumn), Me.dt740_042.L1GRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1HTipo.
        '''</summary>
        Public Property L1HTipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L1HTipoColumn), Me.dt740_042.L1HTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1HTipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L1HTipoColumn), value, Me.dt740_042.L1HTipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1HUti.
        '''</summary>
        Public Property L1HUti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HUtiColumn), Me.dt740_042.L1HUtiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1HUtiColumn), value, Me.dt740_042.L1HUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1HUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HUtiColumn), Me.dt740_042.L1HUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1HRed.
        '''</summary>
        Public Property L1HRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HRedColumn), Me.dt740_042.L1HRedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1HRedColumn), value, Me.dt740_042.L1HRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1HRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HRedColumn), Me.dt740_042.L1HRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L1HRit.
        '''</summary>
        Public Property L1HRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HRitColumn), Me.dt740_042.L1HRitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L1HRitColumn), value, Me.dt740_042.L1HRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L1HRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L1HRitColumn), Me.dt740_042.L1HRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2Tipo.
        '''</summary>
        Public Property L2Tipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L2TipoColumn), Me.dt740_042.L2TipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2Tipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L2TipoColumn), value, Me.dt740_042.L2TipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2Red.
        '''</summary>
        Public Property L2Red() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2RedColumn), Me.dt740_042.L2RedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2RedColumn), value, Me.dt740_042.L2RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2RedColumn), Me.dt740_042.L2RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2Rit.
        '''</summary>
        Public Property L2Rit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2RitColumn), Me.dt740_042.L2RitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2RitColumn), value, Me.dt740_042.L2RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2RitColumn), Me.dt740_042.L2RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2BTipo.
        '''</summary>
        Public Property L2BTipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L2BTipoColumn), Me.dt740_042.L2BTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2BTipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L2BTipoColumn), value, Me.dt740_042.L2BTipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2BRed.
        '''</summary>
        Public Property L2BRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2BRedColumn), Me.dt740_042.L2BRedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2BRedColumn), value, Me.dt740_042.L2BRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2BRedColumn), Me.dt740_042.L2BRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2BRit.
        '''</summary>
        Public Property L2BRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2BRitColumn), Me.dt740_042.L2BRitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2BRitColumn), value, Me.dt740_042.L2BRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2BRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2BRitColumn), Me.dt740_042.L2BRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2CTipo.
        '''</summary>
        Public Property L2CTipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L2CTipoColumn), Me.dt740_042.L2CTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2CTipo della tabella 740_042", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L2CTipoColumn), value, Me.dt740_042.L2CTipoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2CRed.
        '''</summary>
        Public Property L2CRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2CRedColumn), Me.dt740_042.L2CRedColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2CRedColumn), value, Me.dt740_042.L2CRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2CRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2CRedColumn), Me.dt740_042.L2CRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Restituisce/imposta il valore nella colonna L2CRit.
        '''</summary>
        Public Property L2CRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2CRitColumn), Me.dt740_042.L2CRitColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L2CRitColumn), value, Me.dt740_042.L2CRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2CRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L2CRitColumn), Me.dt740_042.L2CRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

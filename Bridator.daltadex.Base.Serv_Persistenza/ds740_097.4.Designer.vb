Option Strict Off
Option Explicit On

Partial Public Class ds740_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_097DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public Overloads Sub Add_740_097Row(ByVal row As _740_097Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_097Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_097Row)
        End Function
        
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_097Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_097Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_097Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_097 As _740_097DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_097 = CType(Me.Table,_740_097DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.FLAGColumn), Me.dt740_097.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.FLAGColumn), value, Me.dt740_097.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.DatVarColumn), Me.dt740_097.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.DatVarColumn), value, Me.dt740_097.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.OraVarColumn), Me.dt740_097.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.OraVarColumn), value, Me.dt740_097.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.FlagEditColumn), Me.dt740_097.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.FlagEditColumn), value, Me.dt740_097.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.ChiavePadreDicColumn), Me.dt740_097.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.ChiavePadreDicColumn), value, Me.dt740_097.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.ChiavePadreCustomColumn), Me.dt740_097.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.ChiavePadreCustomColumn), value, Me.dt740_097.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.ChiaveCustomColumn), Me.dt740_097.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.ChiaveCustomColumn), value, Me.dt740_097.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.ChiaveMovColumn), Me.dt740_097.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.ChiaveMovColumn), value, Me.dt740_097.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Tipo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.TipoColumn), Me.dt740_097.TipoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.TipoColumn), value, Me.dt740_097.TipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyDescr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.KeyDescrColumn), Me.dt740_097.KeyDescrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.KeyDescrColumn), value, Me.dt740_097.KeyDescrColumn.ColumnName)
            End Set
        End Property
        
        Public Property U1c2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.U1c2Column), Me.dt740_097.U1c2Column.ColumnName)
            End Get
            Set
                If (("0|1|2".Contains(value.ToString))  _
                            = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U1c2 della tabella 740_097",value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_097.U1c2Column), value, Me.dt740_097.U1c2Column.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalcoloColumn), Me.dt740_097.CalcoloColumn.ColumnName)
            End Get
            Set
                If (("0|1".Contains(value.ToString))  _
                            = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_097",value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_097.CalcoloColumn), value, Me.dt740_097.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property U1Des() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.U1DesColumn), Me.dt740_097.U1DesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U1DesColumn), value, Me.dt740_097.U1DesColumn.ColumnName)
            End Set
        End Property
        
        Public Property U2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U2Column), Me.dt740_097.U2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U2Column), value, Me.dt740_097.U2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U2Column), Me.dt740_097.U2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalU3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalU3Column), Me.dt740_097.CalU3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalU3Column), value, Me.dt740_097.CalU3Column.ColumnName)
            End Set
        End Property
        
        Public Property U3() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U3Column), Me.dt740_097.U3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U3Column), value, Me.dt740_097.U3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U3Column), Me.dt740_097.U3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCui() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiColumn), Me.dt740_097.U5DiCuiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiColumn), value, Me.dt740_097.U5DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiColumn), Me.dt740_097.U5DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCui2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCui2Column), Me.dt740_097.U5DiCui2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCui2Column), value, Me.dt740_097.U5DiCui2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCui2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCui2Column), Me.dt740_097.U5DiCui2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiB2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiB2Column), Me.dt740_097.U5DiCuiB2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiB2Column), value, Me.dt740_097.U5DiCuiB2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiB2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiB2Column), Me.dt740_097.U5DiCuiB2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiC2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiC2Column), Me.dt740_097.U5DiCuiC2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiC2Column), value, Me.dt740_097.U5DiCuiC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiC2Column), Me.dt740_097.U5DiCuiC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiD2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiD2Column), Me.dt740_097.U5DiCuiD2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiD2Column), value, Me.dt740_097.U5DiCuiD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiD2Column), Me.dt740_097.U5DiCuiD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiE2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiE2Column), Me.dt740_097.U5DiCuiE2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiE2Column), value, Me.dt740_097.U5DiCuiE2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiE2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiE2Column), Me.dt740_097.U5DiCuiE2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiF2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiF2Column), Me.dt740_097.U5DiCuiF2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5DiCuiF2Column), value, Me.dt740_097.U5DiCuiF2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiF2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5DiCuiF2Column), Me.dt740_097.U5DiCuiF2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalU5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalU5Column), Me.dt740_097.CalU5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalU5Column), value, Me.dt740_097.CalU5Column.ColumnName)
            End Set
        End Property
        
        Public Property U5() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5Column), Me.dt740_097.U5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U5Column), value, Me.dt740_097.U5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U5Column), Me.dt740_097.U5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalU6() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalU6Column), Me.dt740_097.CalU6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalU6Column), value, Me.dt740_097.CalU6Column.ColumnName)
            End Set
        End Property
        
        Public Property U6() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U6Column), Me.dt740_097.U6Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U6Column), value, Me.dt740_097.U6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U6Column), Me.dt740_097.U6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U6Prec() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt740_097.U6PrecColumn), Me.dt740_097.U6PrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.U6PrecColumn), value, Me.dt740_097.U6PrecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

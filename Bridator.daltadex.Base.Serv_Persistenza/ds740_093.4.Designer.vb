Option Strict Off
Option Explicit On

Partial Public Class ds740_093
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_093Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property U101c16A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c16AColumn),Me.dt740_093.U101c16AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c16AColumn), value, Me.dt740_093.U101c16AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c16A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c16AColumn), Me.dt740_093.U101c16AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c16B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c16BColumn),Me.dt740_093.U101c16BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c16BColumn), value, Me.dt740_093.U101c16BColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c16B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c16BColumn), Me.dt740_093.U101c16BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c17Column),Me.dt740_093.U101c17Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c17Column), value, Me.dt740_093.U101c17Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c17Column), Me.dt740_093.U101c17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c17A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c17AColumn),Me.dt740_093.U101c17AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c17AColumn), value, Me.dt740_093.U101c17AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c17A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c17AColumn), Me.dt740_093.U101c17AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c18Column),Me.dt740_093.U101c18Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c18Column), value, Me.dt740_093.U101c18Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c18Column), Me.dt740_093.U101c18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c19Column),Me.dt740_093.U101c19Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c19Column), value, Me.dt740_093.U101c19Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c19Column), Me.dt740_093.U101c19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c20Column),Me.dt740_093.U101c20Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c20Column), value, Me.dt740_093.U101c20Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c20Column), Me.dt740_093.U101c20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c21Column),Me.dt740_093.U101c21Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c21Column), value, Me.dt740_093.U101c21Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c21Column), Me.dt740_093.U101c21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c22Column),Me.dt740_093.U101c22Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U101c22Column), value, Me.dt740_093.U101c22Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U101c22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U101c22Column), Me.dt740_093.U101c22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c23() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_093.U101c23Column), Me.dt740_093.U101c23Column.ColumnName)
            End Get
            Set
                ' verifica valori ammessi nel combo
                If value <> "" AndAlso Array.IndexOf((" |A|B|C|D|E|F|G").Split("|"c), value) < 0 Then
                  MsgBox ( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U101c23 della tabella 740_093" , value.ToString))
                Else
                Me.SetField(Of String)(Me(Me.dt740_093.U101c23Column), value, Me.dt740_093.U101c23Column.ColumnName)
                  End If
            End Set
        End Property
        
        Public Property U102c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1Column),Me.dt740_093.U102c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c1Column), value, Me.dt740_093.U102c1Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1Column), Me.dt740_093.U102c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c1A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1AColumn),Me.dt740_093.U102c1AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c1AColumn), value, Me.dt740_093.U102c1AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c1A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1AColumn), Me.dt740_093.U102c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c1B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1BColumn),Me.dt740_093.U102c1BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c1BColumn), value, Me.dt740_093.U102c1BColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c1B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c1BColumn), Me.dt740_093.U102c1BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c2Column),Me.dt740_093.U102c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c2Column), value, Me.dt740_093.U102c2Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c2Column), Me.dt740_093.U102c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c2A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c2AColumn),Me.dt740_093.U102c2AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c2AColumn), value, Me.dt740_093.U102c2AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c2AColumn), Me.dt740_093.U102c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c3Column),Me.dt740_093.U102c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c3Column), value, Me.dt740_093.U102c3Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c3Column), Me.dt740_093.U102c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c4Column),Me.dt740_093.U102c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c4Column), value, Me.dt740_093.U102c4Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c4Column), Me.dt740_093.U102c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c5Column),Me.dt740_093.U102c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c5Column), value, Me.dt740_093.U102c5Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c5Column), Me.dt740_093.U102c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c6Column),Me.dt740_093.U102c6Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c6Column), value, Me.dt740_093.U102c6Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c6Column), Me.dt740_093.U102c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c7Column),Me.dt740_093.U102c7Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U102c7Column), value, Me.dt740_093.U102c7Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U102c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U102c7Column), Me.dt740_093.U102c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U130c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4Column),Me.dt740_093.U130c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U130c4Column), value, Me.dt740_093.U130c4Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U130c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4Column), Me.dt740_093.U130c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U130c4A() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4AColumn),Me.dt740_093.U130c4AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U130c4AColumn), value, Me.dt740_093.U130c4AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U130c4A(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4AColumn), Me.dt740_093.U130c4AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U130c4B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4BColumn),Me.dt740_093.U130c4BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U130c4BColumn), value, Me.dt740_093.U130c4BColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Lettura fissa della proprietà su campo numerico con segno
        '''</summary>
        Public ReadOnly Property U130c4B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4BColumn), Me.dt740_093.U130c4BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U130c4C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U130c4CColumn),Me.dt740_093.U130c4CColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_093.U130c4CColumn), value, Me.dt740_093.U130c4CColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

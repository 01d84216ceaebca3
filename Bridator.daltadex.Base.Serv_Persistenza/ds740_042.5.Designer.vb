Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_042

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''  	Non Imposto, Se valorizzato indica il paese per cui si e? pagato un reddito ai sensi della Convenzione...; 	19 	L25Punto4CU_B 	 Codice paese del soggetto estero che ha erogato il compen...
        '''</summary>
        Property L25Punto4CU_B() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25Punto4CU_BColumn), Me.dt740_042.L25Punto4CU_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25Punto4CU_BColumn), Value, Me.dt740_042.L25Punto4CU_BColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L25Punto4CU_B(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25Punto4CU_BColumn), Me.dt740_042.L25Punto4CU_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property L25AltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L25AltriDatiColumn), Me.dt740_042.L25AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L25AltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L25AltriDatiColumn), Value, Me.dt740_042.L25AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L25() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25Column), Me.dt740_042.L25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25Column), Value, Me.dt740_042.L25Column.ColumnName)
            End Set
        End Property

        ReadOnly Property L25(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25Column), Me.dt740_042.L25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''  		Codice paese relativo al “sostituto d’imposta” del quadro B della sezione O_UP tipo:T pos1 , dim: 9 	21 	L25Bis 	non specificata
        '''</summary>
        Property L25Bis() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BisColumn), Me.dt740_042.L25BisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25BisColumn), Value, Me.dt740_042.L25BisColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L25Bis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BisColumn), Me.dt740_042.L25BisColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''  	Non Imposto, Se valorizzato indica il paese per cui si e? pagato un reddito ai sensi della Convenzione...; 	19 	L25Punto4CU_B 	 Codice paese del soggetto estero che ha erogato il compen...
        '''</summary>
        Property L25BPunto4CU_B() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BPunto4CU_BColumn), Me.dt740_042.L25BPunto4CU_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25BPunto4CU_BColumn), Value, Me.dt740_042.L25BPunto4CU_BColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L25BPunto4CU_B(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BPunto4CU_BColumn), Me.dt740_042.L25BPunto4CU_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property L25BAltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L25BAltriDatiColumn), Me.dt740_042.L25BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L25BAltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L25BAltriDatiColumn), Value, Me.dt740_042.L25BAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L25B() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BColumn), Me.dt740_042.L25BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25BColumn), Value, Me.dt740_042.L25BColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L25B(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BColumn), Me.dt740_042.L25BColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''  Codice paese relativo al “sostituto d’imposta” del quadro B della sezione O_UP tipo:T pos1 , dim: 9 	21 	L25Bis 	non specificata
        '''</summary>
        Property L25BBis() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BBisColumn), Me.dt740_042.L25BBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L25BBisColumn), Value, Me.dt740_042.L25BBisColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L25BBis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L25BBisColumn), Me.dt740_042.L25BBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property L26_SoggPrev() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26_SoggPrevColumn), Me.dt740_042.L26_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26_SoggPrev della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26_SoggPrevColumn), Value, Me.dt740_042.L26_SoggPrevColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26AltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26AltriDatiColumn), Me.dt740_042.L26AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26AltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26AltriDatiColumn), Value, Me.dt740_042.L26AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26TipoComp() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26TipoCompColumn), Me.dt740_042.L26TipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26TipoComp della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26TipoCompColumn), Value, Me.dt740_042.L26TipoCompColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26Column), Me.dt740_042.L26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L26Column), Value, Me.dt740_042.L26Column.ColumnName)
            End Set
        End Property

        ReadOnly Property L26(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26Column), Me.dt740_042.L26Column.ColumnName, bolNegative)
            End Get
        End Property

        Property L26B_SoggPrev() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26B_SoggPrevColumn), Me.dt740_042.L26B_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26B_SoggPrev della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26B_SoggPrevColumn), Value, Me.dt740_042.L26B_SoggPrevColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26BAltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26BAltriDatiColumn), Me.dt740_042.L26BAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26BAltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26BAltriDatiColumn), Value, Me.dt740_042.L26BAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26BTipoComp() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26BTipoCompColumn), Me.dt740_042.L26BTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26BTipoComp della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26BTipoCompColumn), Value, Me.dt740_042.L26BTipoCompColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26B() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26BColumn), Me.dt740_042.L26BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L26BColumn), Value, Me.dt740_042.L26BColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L26B(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26BColumn), Me.dt740_042.L26BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property L26C_SoggPrev() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26C_SoggPrevColumn), Me.dt740_042.L26C_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26C_SoggPrev della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26C_SoggPrevColumn), Value, Me.dt740_042.L26C_SoggPrevColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26CAltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26CAltriDatiColumn), Me.dt740_042.L26CAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26CAltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26CAltriDatiColumn), Value, Me.dt740_042.L26CAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26CTipoComp() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26CTipoCompColumn), Me.dt740_042.L26CTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26CTipoComp della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26CTipoCompColumn), Value, Me.dt740_042.L26CTipoCompColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26C() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26CColumn), Me.dt740_042.L26CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L26CColumn), Value, Me.dt740_042.L26CColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L26C(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26CColumn), Me.dt740_042.L26CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property L26D_SoggPrev() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26D_SoggPrevColumn), Me.dt740_042.L26D_SoggPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26D_SoggPrev della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26D_SoggPrevColumn), Value, Me.dt740_042.L26D_SoggPrevColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26DAltriDati() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26DAltriDatiColumn), Me.dt740_042.L26DAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26DAltriDati della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26DAltriDatiColumn), Value, Me.dt740_042.L26DAltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26DTipoComp() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_042.L26DTipoCompColumn), Me.dt740_042.L26DTipoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L26DTipoComp della tabella 740_042", Value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_042.L26DTipoCompColumn), Value, Me.dt740_042.L26DTipoCompColumn.ColumnName)
                End If
            End Set
        End Property

        Property L26D() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26DColumn), Me.dt740_042.L26DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_042.L26DColumn), Value, Me.dt740_042.L26DColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property L26D(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_042.L26DColumn), Me.dt740_042.L26DColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class

End Class

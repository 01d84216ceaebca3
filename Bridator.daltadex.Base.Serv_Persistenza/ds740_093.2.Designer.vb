Option Strict Off
Option Explicit On
Partial Public Class ds740_093
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_093DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property U101c16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c16
            End Get
        End Property
        
        Public ReadOnly Property U101c16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c16A
            End Get
        End Property
        
        Public ReadOnly Property U101c16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c16B
            End Get
        End Property
        
        Public ReadOnly Property U101c17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c17
            End Get
        End Property
        
        Public ReadOnly Property U101c17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c17A
            End Get
        End Property
        
        Public ReadOnly Property U101c18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c18
            End Get
        End Property
        
        Public ReadOnly Property U101c19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c19
            End Get
        End Property
        
        Public ReadOnly Property U101c20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c20
            End Get
        End Property
        
        Public ReadOnly Property U101c21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c21
            End Get
        End Property
        
        Public ReadOnly Property U101c22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c22
            End Get
        End Property
        
        Public ReadOnly Property U101c23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c23
            End Get
        End Property
        
        Public ReadOnly Property U102c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c1
            End Get
        End Property
        
        Public ReadOnly Property U102c1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c1A
            End Get
        End Property
        
        Public ReadOnly Property U102c1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c1B
            End Get
        End Property
        
        Public ReadOnly Property U102c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c2
            End Get
        End Property
        
        Public ReadOnly Property U102c2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c2A
            End Get
        End Property
        
        Public ReadOnly Property U102c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c3
            End Get
        End Property
        
        Public ReadOnly Property U102c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c4
            End Get
        End Property
        
        Public ReadOnly Property U102c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c5
            End Get
        End Property
        
        Public ReadOnly Property U102c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c6
            End Get
        End Property
        
        Public ReadOnly Property U102c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU102c7
            End Get
        End Property
        
        Public ReadOnly Property U130c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c4
            End Get
        End Property
        
        Public ReadOnly Property U130c4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c4A
            End Get
        End Property
        
        Public ReadOnly Property U130c4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c4B
            End Get
        End Property
        
        Public ReadOnly Property U130c4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c4C
            End Get
        End Property
        
        Public ReadOnly Property U130c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c5
            End Get
        End Property
        
        Public ReadOnly Property U130c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU130c6
            End Get
        End Property
        
        Public ReadOnly Property U140c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU140c5
            End Get
        End Property
        
        Public ReadOnly Property U160Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU160
            End Get
        End Property
        
        Public ReadOnly Property U512ResRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512ResRU
            End Get
        End Property
        
        Public ReadOnly Property U512ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512Man
            End Get
        End Property
        
        Public ReadOnly Property U512c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512c1
            End Get
        End Property
        
        Public ReadOnly Property U512c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512c2
            End Get
        End Property
        
        Public ReadOnly Property U512c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512c3
            End Get
        End Property
        
        Public ReadOnly Property U512c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512c4
            End Get
        End Property
        
        Public ReadOnly Property U512c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU512c5
            End Get
        End Property
        
        Public ReadOnly Property U513_DiCuiF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU513_DiCuiF24
            End Get
        End Property
        
        Public ReadOnly Property U513Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU513
            End Get
        End Property
        
        Public ReadOnly Property U514Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU514
            End Get
        End Property
        
        Public ReadOnly Property U515Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU515
            End Get
        End Property
        
        Public ReadOnly Property U516_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU516_Flag
            End Get
        End Property
        
        Public ReadOnly Property U516Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU516
            End Get
        End Property
        
        Public ReadOnly Property U517Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU517
            End Get
        End Property
        
        Public ReadOnly Property U518Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU518
            End Get
        End Property
        
        Public ReadOnly Property U520Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU520
            End Get
        End Property
        
        Public ReadOnly Property U521Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU521
            End Get
        End Property
        
        Public ReadOnly Property U522LimCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU522LimComp
            End Get
        End Property
        
        Public ReadOnly Property U522c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU522c1
            End Get
        End Property
        
        Public ReadOnly Property U522c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU522c2
            End Get
        End Property
        
        Public ReadOnly Property U522c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU522c3
            End Get
        End Property
        
        Public ReadOnly Property SezIIIC_3_TotResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezIIIC_3_TotResiduo
            End Get
        End Property
        
        Public ReadOnly Property SezIIIC_4_TotAmmEccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezIIIC_4_TotAmmEcc
            End Get
        End Property
        
        Public ReadOnly Property SezIIIC_4_TotResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezIIIC_4_TotResiduo
            End Get
        End Property
        
        Public ReadOnly Property SezIIIC_5_TotAmmEccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezIIIC_5_TotAmmEcc
            End Get
        End Property
        
        Public ReadOnly Property NumSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezI
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezIIIA
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezIIIB
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezIIIC_3
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIC_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezIIIC_4
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIC_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezIIIC_5
            End Get
        End Property
        
        Public ReadOnly Property U7LMAcc_RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7LMAcc_Rip
            End Get
        End Property
        
        Public ReadOnly Property U7LMSal_RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7LMSal_Rip
            End Get
        End Property
        
        Public ReadOnly Property U7IresAcc_RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IresAcc_Rip
            End Get
        End Property
        
        Public ReadOnly Property U7IresSal_RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU7IresSal_Rip
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        '''<summary>
        '''Default access for _740_093Row
        '''</summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As  _
                _740_093Row
            Get
                Return CType(Me.Rows(index),_740_093Row)
            End Get
        End Property
        
        '''<summary>
        '''Create a copy of this table.
        '''</summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_093DataTable = CType(MyBase.Clone(),_740_093DataTable)
            cln.InitVars
            Return cln
        End Function
        
        '''<summary>
        '''Creates a new row
        '''</summary>
        Public Function New_740_093Row() As _740_093Row
            Return CType(Me.NewRow,_740_093Row)
        End Function
        
        '''<summary>
        '''Removes the row passed without deleting it
        '''</summary>
        Public Sub Remove_740_093Row(ByVal row As _740_093Row)
            Me.Rows.Remove(row)
        End Sub
        
        '''<summary>Add and attach the row</summary>
        Public Sub Add_740_093Row(ByVal row As _740_093Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_093Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_093Row)
        End Function
        
        '''<summary>
        '''Finds _740_093Row with the key passed
        '''</summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_093Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_093Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_093Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_093 As _740_093DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_093 = CType(Me.Table,_740_093DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.FLAGColumn
                Dim obj As Object = Me.Item(c)
                FLAG = GetFieldString(obj, dt740_093.FLAGColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.FLAGColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.FLAGColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.DatVarColumn
                Dim obj As Object = Me.Item(c)
                DatVar = GetFieldString(obj, dt740_093.DatVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.DatVarColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.DatVarColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.OraVarColumn
                Dim obj As Object = Me.Item(c)
                OraVar = GetFieldString(obj, dt740_093.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.OraVarColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.OraVarColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.FlagEditColumn
                Dim obj As Object = Me.Item(c)
                FlagEdit = GetFieldString(obj, dt740_093.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.FlagEditColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.FlagEditColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ChiavePadreColumn
                Dim obj As Object = Me.Item(c)
                ChiavePadre = GetFieldString(obj, dt740_093.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ChiavePadreColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.ChiavePadreColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ChiaveCustomColumn
                Dim obj As Object = Me.Item(c)
                ChiaveCustom = GetFieldString(obj, dt740_093.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ChiaveCustomColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.ChiaveCustomColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ProvenienzaColumn
                Dim obj As Object = Me.Item(c)
                Provenienza = GetFieldShort(obj, dt740_093.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ProvenienzaColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.ProvenienzaColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ForzaQuadroColumn
                Dim obj As Object = Me.Item(c)
                ForzaQuadro = GetFieldString(obj, dt740_093.ForzaQuadroColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.ForzaQuadroColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.ForzaQuadroColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Property Calc_U() As Short
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.Calc_UColumn
                Dim obj As Object = Me.Item(c)
                Calc_U = GetFieldShort(obj, dt740_093.Calc_UColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                if  "0|1".Contains(Value.tostring()) = false  Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_U della tabella 740_093", Value.ToString()))
                Else
                    Dim c as Global.System.Data.DataColumn = Me.dt740_093.Calc_UColumn
                    Dim obj As Object = Me.Item(c)
                    SetField(obj, Value, dt740_093.Calc_UColumn.ColumnName)
                    Me.Item(c) = obj
                End If
            End Set
        End Property
        
        Public Property UtiCredRes() As Short
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.UtiCredResColumn
                Dim obj As Object = Me.Item(c)
                UtiCredRes = GetFieldShort(obj, dt740_093.UtiCredResColumn.ColumnName)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                if  "0|1|2|3".Contains(Value.tostring()) = false  Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCredRes della tabella 740_093", Value.ToString()))
                Else
                    Dim c as Global.System.Data.DataColumn = Me.dt740_093.UtiCredResColumn
                    Dim obj As Object = Me.Item(c)
                    SetField(obj, Value, dt740_093.UtiCredResColumn.ColumnName)
                    Me.Item(c) = obj
                End If
            End Set
        End Property
        
        Public Overloads Property CreResSezI() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreResSezIColumn
                Dim obj As Object = Me.Item(c)
                CreResSezI = GetFieldlong(obj, dt740_093.CreResSezIColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreResSezIColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.CreResSezIColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property CreResSezI(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreResSezIColumn
                Dim obj As Object = Me.Item(c)
                CreResSezI = GetFieldlong(obj, dt740_093.CreResSezIColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property CreRicSezI() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreRicSezIColumn
                Dim obj As Object = Me.Item(c)
                CreRicSezI = GetFieldlong(obj, dt740_093.CreRicSezIColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreRicSezIColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.CreRicSezIColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property CreRicSezI(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreRicSezIColumn
                Dim obj As Object = Me.Item(c)
                CreRicSezI = GetFieldlong(obj, dt740_093.CreRicSezIColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property CreSpettPer() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreSpettPerColumn
                Dim obj As Object = Me.Item(c)
                CreSpettPer = GetFieldlong(obj, dt740_093.CreSpettPerColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreSpettPerColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.CreSpettPerColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property CreSpettPer(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.CreSpettPerColumn
                Dim obj As Object = Me.Item(c)
                CreSpettPer = GetFieldlong(obj, dt740_093.CreSpettPerColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property Riten() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitenColumn
                Dim obj As Object = Me.Item(c)
                Riten = GetFieldlong(obj, dt740_093.RitenColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitenColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.RitenColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property Riten(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitenColumn
                Dim obj As Object = Me.Item(c)
                Riten = GetFieldlong(obj, dt740_093.RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property RitIVA() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitIVAColumn
                Dim obj As Object = Me.Item(c)
                RitIVA = GetFieldlong(obj, dt740_093.RitIVAColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitIVAColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.RitIVAColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property RitIVA(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.RitIVAColumn
                Dim obj As Object = Me.Item(c)
                RitIVA = GetFieldlong(obj, dt740_093.RitIVAColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property IVASaldo() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IVASaldoColumn
                Dim obj As Object = Me.Item(c)
                IVASaldo = GetFieldlong(obj, dt740_093.IVASaldoColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IVASaldoColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.IVASaldoColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property IVASaldo(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IVASaldoColumn
                Dim obj As Object = Me.Item(c)
                IVASaldo = GetFieldlong(obj, dt740_093.IVASaldoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property IRESAcconti17() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAcconti17Column
                Dim obj As Object = Me.Item(c)
                IRESAcconti17 = GetFieldlong(obj, dt740_093.IRESAcconti17Column.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAcconti17Column
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.IRESAcconti17Column.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property IRESAcconti17(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAcconti17Column
                Dim obj As Object = Me.Item(c)
                IRESAcconti17 = GetFieldlong(obj, dt740_093.IRESAcconti17Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property IRESAcconti() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAccontiColumn
                Dim obj As Object = Me.Item(c)
                IRESAcconti = GetFieldlong(obj, dt740_093.IRESAccontiColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAccontiColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.IRESAccontiColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property IRESAcconti(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESAccontiColumn
                Dim obj As Object = Me.Item(c)
                IRESAcconti = GetFieldlong(obj, dt740_093.IRESAccontiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property IRESSaldo17() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESSaldo17Column
                Dim obj As Object = Me.Item(c)
                IRESSaldo17 = GetFieldlong(obj, dt740_093.IRESSaldo17Column.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESSaldo17Column
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.IRESSaldo17Column.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property IRESSaldo17(BYVAL bolNegative As Boolean) As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESSaldo17Column
                Dim obj As Object = Me.Item(c)
                IRESSaldo17 = GetFieldlong(obj, dt740_093.IRESSaldo17Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
        End Property
        
        Public Overloads Property IRESSaldo() As long
            Get
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESSaldoColumn
                Dim obj As Object = Me.Item(c)
                IRESSaldo = GetFieldlong(obj, dt740_093.IRESSaldoColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(c), obj) Then Me.Item(c) = obj
            End Get
            Set
                Dim c as Global.System.Data.DataColumn = Me.dt740_093.IRESSaldoColumn
                Dim obj As Object = Me.Item(c)
                SetField (obj, Value, dt740_093.IRESSaldoColumn.ColumnName)
                Me.Item(c) = obj
            End Set
        End Property
        
    End Class
    
End Class

' Defines a typed ADO.NET dataset whose nested table and row classes give named, typed access to
' one table of mostly Long amounts plus key, flag and text fields. The table class hands out its
' column objects and indexes, adds, removes, finds and enumerates rows. Because it overrides the
' row factory, every row it creates is a _740_059Row. Each row caches its owning table once in its
' constructor, and every property then goes through that table's column accessors and the base
' class's GetField/SetField helpers. Rows must therefore come from this table, through
' New_740_059Row, and not be built on their own.
Partial Public Class ds740_059
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable "

    Partial Public Class _740_059DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Columns "
#End Region

#Region " Property "
        ''' <summary>
        ''' Each Column property returns a DataColumn held in a field of this table, so callers can
        ''' index rows or build expressions without spelling the column name as a string; the value
        ''' is whatever that field holds at call time.
        ''' </summary>
        Public ReadOnly Property N6_EccImpColumn() As DataColumn
            Get
                Return Me.dcN6_EccImp
            End Get
        End Property
        Public ReadOnly Property N6_AccVersColumn() As DataColumn
            Get
                Return Me.dcN6_AccVers
            End Get
        End Property
        Public ReadOnly Property N6_QuoImp_IresColumn() As DataColumn
            Get
                Return Me.dcN6_QuoImp_Ires
            End Get
        End Property
        Public ReadOnly Property N6_QuoMinColumn() As DataColumn
            Get
                Return Me.dcN6_QuoMin
            End Get
        End Property
        Public ReadOnly Property N6_QuoMin_IresColumn() As DataColumn
            Get
                Return Me.dcN6_QuoMin_Ires
            End Get
        End Property
        Public ReadOnly Property N6_DiCuiNoUtiColumn() As DataColumn
            Get
                Return Me.dcN6_DiCuiNoUti
            End Get
        End Property
        Public ReadOnly Property N6_ACEColumn() As DataColumn
            Get
                Return Me.dcN6_ACE
            End Get
        End Property
        Public ReadOnly Property N6_ImpContrEstColumn() As DataColumn
            Get
                Return Me.dcN6_ImpContrEst
            End Get
        End Property
        ''' <summary>
        ''' PerPart and ACE have no N6_ prefix and are separate columns from the N6_ ones above,
        ''' each with its own backing field.
        ''' </summary>
        Public ReadOnly Property PerPartColumn() As DataColumn
            Get
                Return Me.dcPerPart
            End Get
        End Property
        Public ReadOnly Property ACEColumn() As DataColumn
            Get
                Return Me.dcACE
            End Get
        End Property
        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                Return Me.dcReddEseZFU
            End Get
        End Property
        ''' <summary>
        ''' The Sys_ columns are exposed like the data columns; Sys_NumArc is also the fourth part
        ''' of the key searched by FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Overloads hides the base Count member and reports the live number of rows in Rows,
        ''' including rows marked Deleted but not yet accepted, since DataRowCollection still holds
        ''' them.
        ''' </summary>
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default property, so table(i) gives a typed row; an index outside 0 to Count-1 makes
        ''' Rows(index) throw IndexOutOfRangeException before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_059Row
            Get
                Return CType(Me.Rows(index), _740_059Row)
            End Get
        End Property
#End Region

#Region " Public Method "
        ''' <summary>
        ''' DataTable.Clone copies the schema only, not the rows, into a new instance of this same
        ''' class, so the cast to _740_059DataTable succeeds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_059DataTable = CType(MyBase.Clone(), _740_059DataTable)
            ' InitVars runs on the copy before it is returned, so the copy's own fields are set up
            ' from its own columns and not left as in a freshly built instance.
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' MyBase.NewRow goes through NewRowFromBuilder below, so the cast cannot fail; the row is
        ''' detached until Add_740_059Row is called.
        ''' </summary>
        Public Function New_740_059Row() As _740_059Row
            Return CType(MyBase.NewRow(), _740_059Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once, as Delete plus AcceptChanges do, so
        ''' no delete remains pending for a later update; to have a delete saved, call Delete on the
        ''' row instead.
        ''' </summary>
        Public Sub Remove_740_059Row(ByVal row As _740_059Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table or if it breaks a constraint, for
        ''' example a second row with the same primary key values.
        ''' </summary>
        Public Sub Add_740_059Row(ByVal row As _740_059Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields _740_059Row objects;
        ''' changing Rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
         Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region " Protected Method "
        ''' <summary>
        ''' DataTable calls this factory for every new row, which is the only place the Friend row
        ''' constructor is used.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _740_059Row(builder)
        End Function
        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays, for example in
        ''' Select or GetErrors.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_059Row)
        End Function
#End Region

#Region " Public Finder "
        ''' <summary>
        ''' Rows.Find matches the values in order against the table's primary key columns, so the
        ''' key must have exactly these four columns in this order. With no primary key it throws
        ''' MissingPrimaryKeyException, with a different number of key columns it throws
        ''' ArgumentException, and with no match it returns Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_059Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_059Row)
        End Function
#End Region

    End Class
#End Region

#Region " Row "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_059Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Table"
#End Region

#Region " Constructor "
        ''' <summary>
        ''' Friend, so outside code gets rows only through the table, never by calling the
        ''' constructor itself.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class once, so every property below can reach
            ' the column accessors without casting Me.Table on each access.
            Me.dt740_059 = CType(Me.Table, _740_059DataTable)
        End Sub
#End Region

#Region " Properties "

        ''' <summary>
        ''' Each String property reads the row's current value with Me(column) and passes it, with
        ''' the column name, to the base helper. The setter passes the current value, the new value
        ''' and the name to SetField, so any null handling or conversion is decided by the base
        ''' class.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.FLAGColumn), Me.dt740_059.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.FLAGColumn), value, Me.dt740_059.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.DatVarColumn), Me.dt740_059.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.DatVarColumn), value, Me.dt740_059.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.OraVarColumn), Me.dt740_059.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.OraVarColumn), value, Me.dt740_059.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.FlagEditColumn), Me.dt740_059.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.FlagEditColumn), value, Me.dt740_059.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are the first three values that
        ''' FindByKey searches on, so changing one after the row is added changes which key finds
        ''' it.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.ChiavePadreDicColumn), Me.dt740_059.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.ChiavePadreDicColumn), value, Me.dt740_059.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.ChiavePadreCustomColumn), Me.dt740_059.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.ChiavePadreCustomColumn), value, Me.dt740_059.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.ChiaveCustomColumn), Me.dt740_059.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.ChiaveCustomColumn), value, Me.dt740_059.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is read through GetFieldShort, the Short counterpart of the String and Long
        ''' helpers used by the other properties.
        ''' </summary>
        Public Property Calc_If() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_059.Calc_IfColumn), Me.dt740_059.Calc_IfColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check looks for value.ToString inside the literal "0|1", so for a Short only
                ' 0 and 1 pass. For example 2 gives "2", and -1 gives "-1", which is not a
                ' substring either, so both are rejected.
                If Not ("0|1".Contains(value.ToString)) Then
                    ' A rejected value shows a modal message box and is not reported to the caller
                    ' through an exception or return value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_If della tabella 740_059", value.ToString), MsgBoxStyle.OkOnly)
                    ' Exit Property leaves the stored value unchanged, so after a rejected
                    ' assignment the row still holds its previous Calc_If.
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me(Me.dt740_059.Calc_IfColumn), value, Me.dt740_059.Calc_IfColumn.ColumnName)
            End Set
        End Property
        Public Property PassaH() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.PassaHColumn), Me.dt740_059.PassaHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.PassaHColumn), value, Me.dt740_059.PassaHColumn.ColumnName)
            End Set
        End Property
        Public Property CodifNew() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_059.CodifNewColumn), Me.dt740_059.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_059.CodifNewColumn), value, Me.dt740_059.CodifNewColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long properties come in pairs. The plain getter calls GetFieldlong with False, and the
        ''' overload with bolNegative passes the caller's flag through unchanged, so how the flag
        ''' affects the result rests only on GetFieldlong.
        ''' </summary>
        Public Property RedImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedImpColumn), Me.dt740_059.RedImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.RedImpColumn), value, Me.dt740_059.RedImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so assignment always goes through the plain RedImp property;
        ''' both read the same column.
        ''' </summary>
        Public ReadOnly Property RedImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedImpColumn), Me.dt740_059.RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ritenute() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RitenuteColumn), Me.dt740_059.RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.RitenuteColumn), value, Me.dt740_059.RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RitenuteColumn), Me.dt740_059.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CredDiv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.CredDivColumn), Me.dt740_059.CredDivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.CredDivColumn), value, Me.dt740_059.CredDivColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.CredDivColumn), Me.dt740_059.CredDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreLim() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.CreLimColumn), Me.dt740_059.CreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.CreLimColumn), value, Me.dt740_059.CreLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.CreLimColumn), Me.dt740_059.CreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EccImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.EccImpColumn), Me.dt740_059.EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.EccImpColumn), value, Me.dt740_059.EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.EccImpColumn), Me.dt740_059.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccVers() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.AccVersColumn), Me.dt740_059.AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.AccVersColumn), value, Me.dt740_059.AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.AccVersColumn), Me.dt740_059.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpContrEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.ImpContrEstColumn), Me.dt740_059.ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.ImpContrEstColumn), value, Me.dt740_059.ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.ImpContrEstColumn), Me.dt740_059.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RedImp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedImp_IresColumn), Me.dt740_059.RedImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.RedImp_IresColumn), value, Me.dt740_059.RedImp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedImp_IresColumn), Me.dt740_059.RedImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RedMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedMinColumn), Me.dt740_059.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.RedMinColumn), value, Me.dt740_059.RedMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedMinColumn), Me.dt740_059.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RedMin_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedMin_IresColumn), Me.dt740_059.RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.RedMin_IresColumn), value, Me.dt740_059.RedMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.RedMin_IresColumn), Me.dt740_059.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PercTit is the one Decimal pair: GetFieldDec and SetField(Of Decimal) take the place of
        ''' the Long helpers, with the same False default and flag pass-through.
        ''' </summary>
        Public Property PercTit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_059.PercTitColumn), Me.dt740_059.PercTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt740_059.PercTitColumn), value, Me.dt740_059.PercTitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flag overloads, this reads PercTitColumn with the caller's bolNegative
        ''' and has no setter.
        ''' </summary>
        Public ReadOnly Property PercTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_059.PercTitColumn), Me.dt740_059.PercTitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotQuoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotQuoImpColumn), Me.dt740_059.TotQuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.TotQuoImpColumn), value, Me.dt740_059.TotQuoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotQuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotQuoImpColumn), Me.dt740_059.TotQuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Tot properties follow the same pattern as the other Long pairs and are read and
        ''' written only as stored values; no code here adds them up from other columns.
        ''' </summary>
        Public Property TotReddEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotReddEseZFUColumn), Me.dt740_059.TotReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.TotReddEseZFUColumn), value, Me.dt740_059.TotReddEseZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotReddEseZFUColumn), Me.dt740_059.TotReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotQuoRit is a plain Long pair like the rest: the getter passes False and the setter
        ''' hands SetField the current value, the new value and the column name.
        ''' </summary>
        Public Property TotQuoRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotQuoRitColumn), Me.dt740_059.TotQuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_059.TotQuoRitColumn), value, Me.dt740_059.TotQuoRitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flag overload also reads the same column as its plain property, so both always
        ''' show one stored value.
        ''' </summary>
        Public ReadOnly Property TotQuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_059.TotQuoRitColumn), Me.dt740_059.TotQuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
#End Region

End Class

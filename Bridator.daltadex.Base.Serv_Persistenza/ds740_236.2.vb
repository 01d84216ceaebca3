' Gives typed ADO.NET access to one dataset table. The nested table class exposes its columns as
' properties and can count, index, enumerate, clone, create, add, remove and find rows by five key
' values. The nested row class maps each cell to a typed .NET property. All rows come from the
' table's NewRowFromBuilder hook, so the casts to _740_236Row in Item, New_740_236Row and
' FindByKey hold. Each row caches its owning table when it is built, and then reads and writes
' every field through column objects taken from that cached table. The values pass through getter
' and setter helpers inherited from the row base class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Diagnostics


Partial Public Class ds740_236
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_236DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each Column property returns the column object kept in a table field, so callers can
        ''' index rows or look up values by DataColumn rather than by name string; the object
        ''' belongs to this table instance, not to clones or other tables.
        ''' </summary>
        Public ReadOnly Property RendRivColumn() As DataColumn
            Get
                Return Me.dcRendRiv
            End Get
        End Property
        
        Public ReadOnly Property SpeManColumn() As DataColumn
            Get
                Return Me.dcSpeMan
            End Get
        End Property
        
        Public ReadOnly Property RedEffColumn() As DataColumn
            Get
                Return Me.dcRedEff
            End Get
        End Property
        
        Public ReadOnly Property ImponColumn() As DataColumn
            Get
                Return Me.dcImpon
            End Get
        End Property
        
        Public ReadOnly Property CedoSecca21Column() As DataColumn
            Get
                Return Me.dcCedoSecca21
            End Get
        End Property
        
        Public ReadOnly Property CedoSecca19Column() As DataColumn
            Get
                Return Me.dcCedoSecca19
            End Get
        End Property
        
        Public ReadOnly Property AbPrincColumn() As DataColumn
            Get
                Return Me.dcAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property ImmNoLocColumn() As DataColumn
            Get
                Return Me.dcImmNoLoc
            End Get
        End Property
        
        Public ReadOnly Property AbPrincNoIMUColumn() As DataColumn
            Get
                Return Me.dcAbPrincNoIMU
            End Get
        End Property
        
        Public ReadOnly Property TerUrbColumn() As DataColumn
            Get
                Return Me.dcTerUrb
            End Get
        End Property
        
        Public ReadOnly Property StampaRedColumn() As DataColumn
            Get
                Return Me.dcStampaRed
            End Get
        End Property
        
        Public ReadOnly Property IntStorColumn() As DataColumn
            Get
                Return Me.dcIntStor
            End Get
        End Property
        
        Public ReadOnly Property DatVarImmColumn() As DataColumn
            Get
                Return Me.dcDatVarImm
            End Get
        End Property
        
        Public ReadOnly Property OraVarImmColumn() As DataColumn
            Get
                Return Me.dcOraVarImm
            End Get
        End Property
        
        Public ReadOnly Property AcquistoColumn() As DataColumn
            Get
                Return Me.dcAcquisto
            End Get
        End Property
        
        Public ReadOnly Property VenditaColumn() As DataColumn
            Get
                Return Me.dcVendita
            End Get
        End Property
        
        Public ReadOnly Property ImmobileSeqColumn() As DataColumn
            Get
                Return Me.dcImmobileSeq
            End Get
        End Property
        
        Public ReadOnly Property EsenIrpefColumn() As DataColumn
            Get
                Return Me.dcEsenIrpef
            End Get
        End Property
        
        Public ReadOnly Property DatVarPossColumn() As DataColumn
            Get
                Return Me.dcDatVarPoss
            End Get
        End Property
        
        Public ReadOnly Property OraVarPossColumn() As DataColumn
            Get
                Return Me.dcOraVarPoss
            End Get
        End Property
        
        Public ReadOnly Property PercRidColumn() As DataColumn
            Get
                Return Me.dcPercRid
            End Get
        End Property
        
        Public ReadOnly Property CalcRidColumn() As DataColumn
            Get
                Return Me.dcCalcRid
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber, exposed here with Sys_Identity, are also the last two
        ''' values FindByKey searches on, so they take part in locating a row as well as in carrying
        ''' data.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted but not yet accepted, since DataRowCollection
        ''' keeps them until AcceptChanges; detached rows made by New_740_236Row and not yet added
        ''' are not counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) yields a typed row; the index is zero-based and anything
        ''' outside 0 to Count - 1 raises the collection's IndexOutOfRangeException before the cast
        ''' is reached.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_236Row
            Get
                Return CType(Me.Rows(index),_740_236Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, and builds the new table
            ' from this instance's own type, which is why the cast to _740_236DataTable succeeds.
            Dim cln As _740_236DataTable = CType(MyBase.Clone,_740_236DataTable)
            ' InitVars runs on the copy, not on Me, so whatever it sets up belongs to the clone
            ' and is not shared with the original before the clone is handed back.
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_236Row() As _740_236Row
            ' NewRow builds the row through NewRowFromBuilder, so the result is a _740_236Row
            ' filled with column defaults; it stays detached and outside Rows until Add_740_236Row
            ' is called with it.
            Return CType(Me.NewRow,_740_236Row)
        End Function
        
        Public Sub Remove_740_236Row(ByVal row As _740_236Row)
            ' Rows.Remove takes the row out of the table at once, unlike DataRow.Delete, which
            ' only marks it Deleted and keeps it for change tracking, so a removed row leaves no
            ' pending delete behind.
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_236Row(ByVal row As _740_236Row)
            ' Rows.Add checks the table's constraints and ownership: a row already belonging to a
            ' table raises ArgumentException, and if a primary key is set, a duplicate key raises
            ' ConstraintException and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run directly over the table; items come back as Object from the row
            ' collection's enumerator, and adding or removing rows during the loop is not
            ' supported by that enumerator.
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it materialises a row, both from NewRow and when rows
            ' are loaded or imported, which is what keeps every row in Rows a _740_236Row.
            Return New _740_236Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable the row class, which it uses when creating typed row arrays, such as
            ' the arrays returned by Select.
            Return GetType(_740_236Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_236Row
            ' Rows.Find requires the table's PrimaryKey to be set, otherwise it raises
            ' MissingPrimaryKeyException. The five values are matched in PrimaryKey column order,
            ' so the order ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber
            ' must agree with it. For example, FindByKey("P1", "C1", "M1", 3, 7) returns the row
            ' holding those five values. When no row matches, it returns Nothing, because CType of
            ' Nothing is Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_740_236Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_236Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Friend, so code outside the assembly obtains rows only through the table, whose
        ''' NewRowFromBuilder is the one caller shown.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the builder's table, so Me.Table is valid
            ' here; caching it typed in dt740_236 spares a cast on each access, and every property
            ' below dereferences this field.
            Me.dt740_236 = CType(Me.Table,_740_236DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                ' Hands the raw cell from Me.Item(column), which may hold DBNull, together with
                ' the column name to the inherited GetFieldString helper; the String it produces
                ' is what the property returns, and every String property below reads the same
                ' way.
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.FLAGColumn),Me.dt740_236.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Passes the cell's current value, the new value and the column name to the
                ' inherited SetField instead of assigning Me.Item directly, so every write on this
                ' row goes through that one base-class routine.
                Me.SetField(Of String)(Me.Item(Me.dt740_236.FLAGColumn),value,Me.dt740_236.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.DatVarColumn),Me.dt740_236.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.DatVarColumn),value,Me.dt740_236.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.OraVarColumn),Me.dt740_236.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.OraVarColumn),value,Me.dt740_236.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.FlagEditColumn),Me.dt740_236.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.FlagEditColumn),value,Me.dt740_236.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre, ChiaveCustom and ChiaveMov are the first three values FindByKey
                ' searches on, so changing them on a row already in the table changes which key
                ' finds it, and with a primary key set, a value duplicating another row's key is
                ' rejected.
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ChiavePadreColumn),Me.dt740_236.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ChiavePadreColumn),value,Me.dt740_236.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ChiaveCustomColumn),Me.dt740_236.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ChiaveCustomColumn),value,Me.dt740_236.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ChiaveMovColumn),Me.dt740_236.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ChiaveMovColumn),value,Me.dt740_236.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Riporto() As Short
            Get
                ' Short columns are read through GetFieldShort rather than GetFieldString, so the
                ' conversion from the stored cell to Short happens in the base class.
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_236.RiportoColumn),Me.dt740_236.RiportoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField is called with Of Short so the generic helper is typed to match the
                ' column's property type; Calc_B and Titolo follow the same pattern.
                Me.SetField(Of Short)(Me.Item(Me.dt740_236.RiportoColumn),value,Me.dt740_236.RiportoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_B() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_236.Calc_BColumn),Me.dt740_236.Calc_BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_236.Calc_BColumn),value,Me.dt740_236.Calc_BColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.CodComColumn),Me.dt740_236.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.CodComColumn),value,Me.dt740_236.CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagLoc() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.FlagLocColumn),Me.dt740_236.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.FlagLocColumn),value,Me.dt740_236.FlagLocColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comune() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ComuneColumn),Me.dt740_236.ComuneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ComuneColumn),value,Me.dt740_236.ComuneColumn.ColumnName)
            End Set
        End Property
        
        Public Property Indir() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.IndirColumn),Me.dt740_236.IndirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.IndirColumn),value,Me.dt740_236.IndirColumn.ColumnName)
            End Set
        End Property
        
        Public Property Cap() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.CapColumn),Me.dt740_236.CapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.CapColumn),value,Me.dt740_236.CapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ProvColumn),Me.dt740_236.ProvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ProvColumn),value,Me.dt740_236.ProvColumn.ColumnName)
            End Set
        End Property
        
        Public Property Categ() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.CategColumn),Me.dt740_236.CategColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.CategColumn),value,Me.dt740_236.CategColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Classe() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_ClasseColumn),Me.dt740_236.R_ClasseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_ClasseColumn),value,Me.dt740_236.R_ClasseColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Sezione() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_SezioneColumn),Me.dt740_236.R_SezioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_SezioneColumn),value,Me.dt740_236.R_SezioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Foglio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_FoglioColumn),Me.dt740_236.R_FoglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_FoglioColumn),value,Me.dt740_236.R_FoglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property Particella() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ParticellaColumn),Me.dt740_236.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ParticellaColumn),value,Me.dt740_236.ParticellaColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Numero() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_NumeroColumn),Me.dt740_236.R_NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_NumeroColumn),value,Me.dt740_236.R_NumeroColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_SubAlt() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_SubAltColumn),Me.dt740_236.R_SubAltColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_SubAltColumn),value,Me.dt740_236.R_SubAltColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_NumProt() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_NumProtColumn),Me.dt740_236.R_NumProtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_NumProtColumn),value,Me.dt740_236.R_NumProtColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_AnnoIci() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.R_AnnoIciColumn),Me.dt740_236.R_AnnoIciColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.R_AnnoIciColumn),value,Me.dt740_236.R_AnnoIciColumn.ColumnName)
            End Set
        End Property
        
        Public Property IdFab() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.IdFabColumn),Me.dt740_236.IdFabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.IdFabColumn),value,Me.dt740_236.IdFabColumn.ColumnName)
            End Set
        End Property
        
        Public Property Titolo() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_236.TitoloColumn),Me.dt740_236.TitoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Titolo takes a Short, so with Option Strict Off an Integer such as 40000
                ' assigned to it is narrowed at the call site and raises OverflowException before
                ' SetField runs; values from -32768 to 32767 pass through.
                Me.SetField(Of Short)(Me.Item(Me.dt740_236.TitoloColumn),value,Me.dt740_236.TitoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property IdImmobile() As Long
            Get
                ' The parameterless getter always passes False as the third argument of
                ' GetFieldlong; callers needing the other behaviour use the
                ' IdImmobile(bolNegative) overload below, which forwards their flag unchanged.
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_236.IdImmobileColumn),Me.dt740_236.IdImmobileColumn.ColumnName,false)
            End Get
            Set(ByVal value As Long)
                ' Long values go through SetField typed Of Long; the setter has no flag, so the
                ' bolNegative choice affects reading only.
                Me.SetField(Of Long)(Me.Item(Me.dt740_236.IdImmobileColumn),value,Me.dt740_236.IdImmobileColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload on the same column; VB picks between the two forms by the
                ' argument, so row.IdImmobile and row.IdImmobile(False) read identically.
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_236.IdImmobileColumn),Me.dt740_236.IdImmobileColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property IdImmobileColl() As Long
            Get
                ' IdImmobileColl repeats the IdImmobile pattern on its own column: this default
                ' getter fixes the flag at False, and the read-only overload that follows forwards
                ' the caller's flag.
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_236.IdImmobileCollColumn),Me.dt740_236.IdImmobileCollColumn.ColumnName,false)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_236.IdImmobileCollColumn),value,Me.dt740_236.IdImmobileCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IdImmobileColl(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the IdImmobileColl property above; only the third argument handed
                ' to GetFieldlong differs.
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_236.IdImmobileCollColumn),Me.dt740_236.IdImmobileCollColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property ComAltaDensAb() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.ComAltaDensAbColumn),Me.dt740_236.ComAltaDensAbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.ComAltaDensAbColumn),value,Me.dt740_236.ComAltaDensAbColumn.ColumnName)
            End Set
        End Property
        
        Public Property Annota() As String
            Get
                ' Annota is read through the same GetFieldString path as the other text columns,
                ' so any handling of DBNull or empty cells is whatever that helper does.
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.AnnotaColumn),Me.dt740_236.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_236.AnnotaColumn),value,Me.dt740_236.AnnotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_FabbPrec() As String
            Get
                Return Me.GetFieldString(Of Object)(Me.Item(Me.dt740_236.N1_FabbPrecColumn),Me.dt740_236.N1_FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every String property here, the value is passed to SetField as given, so
                ' Nothing or an empty string reaches the helper unchanged and what ends up stored
                ' is up to it.
                Me.SetField(Of String)(Me.Item(Me.dt740_236.N1_FabbPrecColumn),value,Me.dt740_236.N1_FabbPrecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase

   Partial Public Class _740_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' Short counts hold -32768 to 32767. A caller holding an Integer has to narrow it first,
        ''' and a value such as 40000 throws OverflowException during that conversion, before
        ''' SetField runs.
        ''' </summary>
        Public Property NumTSezIII() As Short
            Get
                ' Item is indexed by the DataColumn object, not by its name, so the lookup stays
                ' tied to the column itself. The name goes to the helper as a separate argument.
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumTSezIIIColumn), Me.dt740_088.NumTSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Each Short setter passes the current cell value, the new value and the column
                ' name to SetField. A change to how a count is written belongs in that helper, not
                ' in each property.
                Me.SetField(Me.Item(Me.dt740_088.NumTSezIIIColumn), Value, Me.dt740_088.NumTSezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumU follows the NumTSezIII pattern. The getter and the setter each name NumUColumn
        ''' twice, once as the column object and once for ColumnName, so all four references must
        ''' change together if this block is copied for another column.
        ''' </summary>
        Public Property NumU() As Short
            Get
                ' Me.Item with no version argument reads the row's current value. On a row marked
                ' Deleted but not yet accepted, this lookup throws DeletedRowInaccessibleException
                ' before GetFieldShort is reached.
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUColumn), Me.dt740_088.NumUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' VB evaluates arguments left to right, so the current cell is read through Item
                ' before SetField is called. A row whose current value cannot be read therefore
                ' rejects the write as well as the read.
                Me.SetField(Me.Item(Me.dt740_088.NumUColumn), Value, Me.dt740_088.NumUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumU, NumUSezI, NumUSezIIIA and NumUSezIIIB are separate columns, and none of these
        ''' properties derives one from another, so setting NumUSezI to 3 leaves NumU unchanged.
        ''' </summary>
        Public Property NumUSezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIColumn), Me.dt740_088.NumUSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short, so no conversion happens inside the setter. Any
                ' narrowing from Integer or Long has already happened at the caller, before this
                ' line.
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIColumn), Value, Me.dt740_088.NumUSezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumUSezIIIA() As Short
            Get
                ' Item(DataColumn) throws ArgumentException when the column object does not belong
                ' to this row's table, so every column reached through dt740_088 has to be one of
                ' this row's own columns.
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIIIAColumn), Me.dt740_088.NumUSezIIIAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIIIAColumn), Value, Me.dt740_088.NumUSezIIIAColumn.ColumnName)
            End Set
        End Property

        Public Property NumUSezIIIB() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIIIBColumn), Me.dt740_088.NumUSezIIIBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIIIBColumn), Value, Me.dt740_088.NumUSezIIIBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name passed to the helper is read from ColumnName at run time rather than written as
        ''' a literal. Renaming this column therefore changes what GetFieldShort and SetField
        ''' receive without any edit to this property.
        ''' </summary>
        Public Property NumUSezIIIC_3() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIIIC_3Column), Me.dt740_088.NumUSezIIIC_3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIIIC_3Column), Value, Me.dt740_088.NumUSezIIIC_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumUSezIIIC_4 differs from NumUSezIIIC_3 only in its column object. A pasted block that
        ''' misses one of its four references would read one column and write another.
        ''' </summary>
        Public Property NumUSezIIIC_4() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIIIC_4Column), Me.dt740_088.NumUSezIIIC_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIIIC_4Column), Value, Me.dt740_088.NumUSezIIIC_4Column.ColumnName)
            End Set
        End Property

        Public Property NumUSezIIIC_5() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumUSezIIIC_5Column), Me.dt740_088.NumUSezIIIC_5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumUSezIIIC_5Column), Value, Me.dt740_088.NumUSezIIIC_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumW reads and writes exactly one column. The getter returns whatever GetFieldShort
        ''' produces for that cell, and this property applies no further check.
        ''' </summary>
        Public Property NumW() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumWColumn), Me.dt740_088.NumWColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumWColumn), Value, Me.dt740_088.NumWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumAC, NumFC, NumTR, NumLM and NumCP each wrap a single Short column with the same
        ''' get/set shape. None of them takes a flag argument, because GetFieldShort is called with
        ''' only the value and the name.
        ''' </summary>
        Public Property NumAC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumACColumn), Me.dt740_088.NumACColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumACColumn), Value, Me.dt740_088.NumACColumn.ColumnName)
            End Set
        End Property

        Public Property NumFC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumFCColumn), Me.dt740_088.NumFCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumFCColumn), Value, Me.dt740_088.NumFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning 2 to NumCESezI and 1 to NumCESezII leaves NumCE as it was. No property here
        ''' keeps a sum or other relation across the NumCE columns.
        ''' </summary>
        Public Property NumCE() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCEColumn), Me.dt740_088.NumCEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCEColumn), Value, Me.dt740_088.NumCEColumn.ColumnName)
            End Set
        End Property

        Public Property NumCESezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCESezIColumn), Me.dt740_088.NumCESezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCESezIColumn), Value, Me.dt740_088.NumCESezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumCESezI_B is its own column next to NumCESezI. The _B suffix creates no link in code
        ''' between the two values.
        ''' </summary>
        Public Property NumCESezI_B() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCESezI_BColumn), Me.dt740_088.NumCESezI_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCESezI_BColumn), Value, Me.dt740_088.NumCESezI_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumCESezII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCESezIIColumn), Me.dt740_088.NumCESezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCESezIIColumn), Value, Me.dt740_088.NumCESezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumCESezII_B() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCESezII_BColumn), Me.dt740_088.NumCESezII_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCESezII_BColumn), Value, Me.dt740_088.NumCESezII_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumCESezII_C() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCESezII_CColumn), Me.dt740_088.NumCESezII_CColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCESezII_CColumn), Value, Me.dt740_088.NumCESezII_CColumn.ColumnName)
            End Set
        End Property

        Public Property NumTR() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumTRColumn), Me.dt740_088.NumTRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumTRColumn), Value, Me.dt740_088.NumTRColumn.ColumnName)
            End Set
        End Property

        Public Property NumLM() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumLMColumn), Me.dt740_088.NumLMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumLMColumn), Value, Me.dt740_088.NumLMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumModFam, NumModP, NumModLC and NumModNR are Short, and in VB Short plus Short gives
        ''' Short, so a caller adding 20000 and 15000 from two of them gets an OverflowException
        ''' unless the values are widened first.
        ''' </summary>
        Public Property NumModFam() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumModFamColumn), Me.dt740_088.NumModFamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumModFamColumn), Value, Me.dt740_088.NumModFamColumn.ColumnName)
            End Set
        End Property

        Public Property NumModP() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumModPColumn), Me.dt740_088.NumModPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumModPColumn), Value, Me.dt740_088.NumModPColumn.ColumnName)
            End Set
        End Property

        Public Property NumModLC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumModLCColumn), Me.dt740_088.NumModLCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumModLCColumn), Value, Me.dt740_088.NumModLCColumn.ColumnName)
            End Set
        End Property

        Public Property NumModNR() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumModNRColumn), Me.dt740_088.NumModNRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumModNRColumn), Value, Me.dt740_088.NumModNRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumCP is the last Short before the Long block. A Short widens to Long without a cast, so
        ''' row.NumIns_Fam = row.NumCP compiles as it is.
        ''' </summary>
        Public Property NumCP() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCPColumn), Me.dt740_088.NumCPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumCPColumn), Value, Me.dt740_088.NumCPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the schedule counts are Long. This read-write form always passes False as the
        ''' negative flag, so NumIns_Fam and NumIns_Fam(False) return the same value.
        ''' </summary>
        Public Property NumIns_Fam() As Long
            Get
                ' The literal False is what makes NumIns_Fam equal to NumIns_Fam(False). If it
                ' were changed, the plain read and the overload called with False could return
                ' different values for the same cell.
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_FamColumn), Me.dt740_088.NumIns_FamColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives a Long here and a Short from the properties above, so it has
                ' to accept both argument types. A Long of 40000 passes this setter without
                ' meeting the Short limit.
                Me.SetField(Me.Item(Me.dt740_088.NumIns_FamColumn), Value, Me.dt740_088.NumIns_FamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list. This read-only variant passes
        ''' bolNegative straight through. It has no setter, so writes must go through the
        ''' parameterless NumIns_Fam.
        ''' </summary>
        Public ReadOnly Property NumIns_Fam(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off, a numeric argument converts to Boolean, so NumIns_Fam(1)
                ' reads with bolNegative True and NumIns_Fam(0) is the same as NumIns_Fam(False).
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_FamColumn), Me.dt740_088.NumIns_FamColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_Ter, NumIns_Fab, NumIns_Part, NumIns_PartII and NumIns_RR_Art repeat the
        ''' NumIns_Fam pair. The plain property reads with False, and the Boolean overload uses the
        ''' caller's flag.
        ''' </summary>
        Public Property NumIns_Ter() As Long
            Get
                ' Both forms read NumIns_TerColumn through Item first, so the flag only changes
                ' what GetFieldLong is told about the cell, never which cell is read.
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_TerColumn), Me.dt740_088.NumIns_TerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_088.NumIns_TerColumn), Value, Me.dt740_088.NumIns_TerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, row.NumIns_Ter(True) = 5 does not compile. The
        ''' assignment has to target row.NumIns_Ter with no argument.
        ''' </summary>
        Public ReadOnly Property NumIns_Ter(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_TerColumn), Me.dt740_088.NumIns_TerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_Fab() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_FabColumn), Me.dt740_088.NumIns_FabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_088.NumIns_FabColumn), Value, Me.dt740_088.NumIns_FabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_Fab(ByVal bolNegative As Boolean) As Long
            Get
                ' In NumIns_Fab(True), Item reads NumIns_FabColumn, and GetFieldLong then receives
                ' that value, the name from ColumnName, and True. NumIns_Fab with no argument
                ' follows the same path with False.
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_FabColumn), Me.dt740_088.NumIns_FabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' These two row counters go back to Short and GetFieldShort, which takes no negative flag.
        ''' Changing one of them to Long would change both its range and the helper that reads it.
        ''' </summary>
        Public Property NumRighiRACont() As Short
            Get
                ' A Short read here widens to Long, so row.NumIns_Part = row.NumRighiRACont
                ' compiles as it is. The reverse needs CShort and throws OverflowException for a
                ' value such as 40000.
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumRighiRAContColumn), Me.dt740_088.NumRighiRAContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumRighiRAContColumn), Value, Me.dt740_088.NumRighiRAContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumRighiRBCont matches NumRighiRACont in type and helper. If only one of them is
        ''' widened, code that compares or combines the two starts mixing Short and Long.
        ''' </summary>
        Public Property NumRighiRBCont() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumRighiRBContColumn), Me.dt740_088.NumRighiRBContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_088.NumRighiRBContColumn), Value, Me.dt740_088.NumRighiRBContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The order of properties in this class has no effect on which column each one reads,
        ''' since every property names its own column object. NumIns_Part can sit after the Short
        ''' row counters without any change in behaviour.
        ''' </summary>
        Public Property NumIns_Part() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_PartColumn), Me.dt740_088.NumIns_PartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_088.NumIns_PartColumn), Value, Me.dt740_088.NumIns_PartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_Part(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_PartColumn), Me.dt740_088.NumIns_PartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_PartII is a different column from NumIns_Part, and neither property reads or
        ''' updates the other.
        ''' </summary>
        Public Property NumIns_PartII() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_PartIIColumn), Me.dt740_088.NumIns_PartIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_088.NumIns_PartIIColumn), Value, Me.dt740_088.NumIns_PartIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_PartII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_PartIIColumn), Me.dt740_088.NumIns_PartIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_RR_Art and NumIns_RR_Prof are separate columns. A write through one leaves the
        ''' other's cell as it was.
        ''' </summary>
        Public Property NumIns_RR_Art() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_RR_ArtColumn), Me.dt740_088.NumIns_RR_ArtColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RR_ArtColumn), Value, Me.dt740_088.NumIns_RR_ArtColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_RR_Art(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_RR_ArtColumn), Me.dt740_088.NumIns_RR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_RR_Prof is a Long count like NumIns_RR_Art but is left out of the pair list
        ''' above. Its getter passes the literal False to GetFieldLong.
        ''' </summary>
        Public Property NumIns_RR_Prof() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_RR_ProfColumn), Me.dt740_088.NumIns_RR_ProfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes Long, so a value such as 100000 reaches SetField unchanged. No
                ' Short property in this class can be assigned that value.
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RR_ProfColumn), Value, Me.dt740_088.NumIns_RR_ProfColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

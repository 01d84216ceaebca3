' Defines a typed, serializable DataSet that holds one table named 740_247, along with its typed
' table and row classes. A new instance builds the table and its sixteen columns in InitClass. A
' deserialized instance rebuilds them from an embedded XML schema and then rebinds the typed
' fields through InitVars, and both Clone methods rebind the same way. The table class keeps one
' DataColumn field per column and exposes each as a property, while the row class reads and writes
' every value through those columns using DataRowBase helpers. Rows are keyed by KeyPrg together
' with Sys_NumArc, which FindByKey relies on, and two row setters refuse values outside a fixed
' list.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>   _
Public Class ds740_247
Inherits DataSetBase
'_______________________________________________________
'dichiarazione delle tabelle
Private dt740_247 As _740_247DataTable
'_______________________________________________________

Public Sub New()
' The table is created here, so a dataset made with the public constructor already has the 740_247
' table added and the typed field pointing at it.
MyBase.New
        Me.InitClass()
    End Sub
#Region "Programmer's declarations. The code inside this region will not be affected by the generator"
'+++ Inserisca qui eventuali dichiarazioni di variabili/costanti +++
#End Region

    ''' <summary>
    ''' Used for deserialization. If the data carries an XmlSchema string, the schema is rebuilt
    ''' from it; otherwise the default table is built as for a new instance. In both cases the base
    ''' class then reads the remaining serialization data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String
        strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet
            ' The schema is parsed into a temporary DataSet. Setting XmlResolver to Nothing stops
            ' the reader from resolving external references named in the schema text.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("740_247")) Is Nothing) Then
                ' The typed table made from the schema table has no columns yet, because that
                ' constructor skips InitClass; the Merge below adds the columns and constraints
                ' taken from the temporary DataSet.
                Me.Tables.Add(New _740_247DataTable(ds.Tables("740_247")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every schema element missing here, including any
            ' table other than 740_247. The temporary DataSet holds only schema, so no rows move
            ' at this point.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only then do the columns exist for the typed
            ' fields to bind to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed table field by name after the table set has been rebuilt. When no 740_247
    ''' table exists, the field stays Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_247 = CType(MyBase.Tables("740_247"), _740_247DataTable)
        If (Not (Me.dt740_247) Is Nothing) Then
            dt740_247.InitVars()
         End If
    End Sub

''' <summary>
''' Builds the schema for a new instance: the dataset name, constraint checking switched on, and one
''' typed table whose constructor creates all columns and the key.
''' </summary>
Private Sub InitClass()
        MyBase.DataSetName = "ds740_247"
        MyBase.EnforceConstraints = True

        Me.dt740_247 = New _740_247DataTable
MyBase.Tables.Add(Me.dt740_247)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables property out of property serialization, since the table is
    ''' rebuilt by InitClass or from the embedded schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
Return False
End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables; InitClass defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
Return False
End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type is exactly objtype. A
    ''' subclass of objtype does not match, and Nothing comes back when no table matches. With
    ''' Option Strict Off, the DataTable found is converted to DataTableBase implicitly on return.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For Each table In MyBase.Tables
            If (table.GetType Is objtype) Then
                Return table
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_247() As _740_247DataTable
        Get
            Return Me.dt740_247
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_247, but its typed field refers to the
    ''' copied table only after the InitVars call that follows.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_247 = CType(MyBase.Clone, ds740_247)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 740_247. It holds one field per column, set by InitClass or InitVars, and
    ''' makes the table create _740_247Row objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_247DataTable
Inherits DataTableBase
Implements System.Collections.IEnumerable
'___ Column declarations ___
Private dcFLAG As DataColumn
Private dcDatVar As DataColumn
Private dcOraVar As DataColumn
Private dcKeyPrg As DataColumn
Private dcDescr As DataColumn
Private dcDataProd As DataColumn
Private dcKEYCAF As DataColumn
Private dcSocOrd As DataColumn
Private dcCodSoc As DataColumn
Private dcDiretto As DataColumn
Private dcContrib As DataColumn
Private dcOrdinam As DataColumn
Private dcTipoContrib As DataColumn
Private dcAccolta As DataColumn
Private dcSys_NumArc As DataColumn
Private dcSys_Identity As DataColumn
'___________________________

Friend Sub New()
        ' Both constructors set the same base-class properties. Only this one calls InitClass, so
        ' a table made by the other constructor starts with no columns and no key.
        MyBase.New("740_247")
        InitClass()
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used when rebuilding from a schema: only the name is taken from the given table, and its
    ''' columns are not copied.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
        MyBase.New(table.TableName)
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks each column up by name; a name that is absent leaves its field Nothing. It must run
    ''' after the columns exist, as in the deserialization path and after Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcKeyPrg = MyBase.Columns("KeyPrg")
        Me.dcDescr = MyBase.Columns("Descr")
        Me.dcDataProd = MyBase.Columns("DataProd")
        Me.dcKEYCAF = MyBase.Columns("KEYCAF")
        Me.dcSocOrd = MyBase.Columns("SocOrd")
        Me.dcCodSoc = MyBase.Columns("CodSoc")
        Me.dcDiretto = MyBase.Columns("Diretto")
        Me.dcContrib = MyBase.Columns("Contrib")
        Me.dcOrdinam = MyBase.Columns("Ordinam")
        Me.dcTipoContrib = MyBase.Columns("TipoContrib")
        Me.dcAccolta = MyBase.Columns("Accolta")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub

    ''' <summary>
    ''' Creates the sixteen columns in order. MaxLength caps each string column, so the DataTable
    ''' refuses a longer value when it is set; for example, a two-character FLAG is rejected.
    ''' </summary>
    Private Sub InitClass()
        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
        MyBase.Columns.Add(Me.dcFLAG)
        Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDatVar.MaxLength = 6
        MyBase.Columns.Add(Me.dcDatVar)
        Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        MyBase.Columns.Add(Me.dcOraVar)
        Me.dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcKeyPrg.MaxLength = 3
        ' PK is only an extended property stored on the column; the key the table actually uses is
        ' the constraint added at the end.
        Me.dcKeyPrg.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyPrg)
        Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDescr.MaxLength = 40
        MyBase.Columns.Add(Me.dcDescr)
        Me.dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDataProd.MaxLength = 8
        MyBase.Columns.Add(Me.dcDataProd)
        Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcKEYCAF.MaxLength = 3
        MyBase.Columns.Add(Me.dcKEYCAF)
        Me.dcSocOrd = New DataColumn("SocOrd", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSocOrd.MaxLength = 1
        MyBase.Columns.Add(Me.dcSocOrd)
        Me.dcCodSoc = New DataColumn("CodSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodSoc.MaxLength = 3
        MyBase.Columns.Add(Me.dcCodSoc)
        Me.dcDiretto = New DataColumn("Diretto", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDiretto.MaxLength = 1
        MyBase.Columns.Add(Me.dcDiretto)
        Me.dcContrib = New DataColumn("Contrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcContrib.MaxLength = 4
        MyBase.Columns.Add(Me.dcContrib)
        ' Ordinam is a 16-bit integer, so no MaxLength applies; its allowed values are checked in
        ' the row setter instead.
        Me.dcOrdinam = New DataColumn("Ordinam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcOrdinam)
        Me.dcTipoContrib = New DataColumn("TipoContrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcTipoContrib.MaxLength = 1
        MyBase.Columns.Add(Me.dcTipoContrib)
        Me.dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcAccolta.MaxLength = 1
        MyBase.Columns.Add(Me.dcAccolta)
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' The table fills Sys_Identity itself: each new row takes the next value, 1, then 2, then
        ' 3, and the column never accepts null.
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)
        ' The True argument makes this unique constraint the table's primary key over KeyPrg and
        ' Sys_NumArc, in that order, which is what FindByKey searches. Two rows with the same pair
        ' are refused while constraints are enforced.
        Me.Constraints.Add(New UniqueConstraint("Uqc740_247", New DataColumn() {Me.dcKeyPrg, Me.dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' Each column property returns the field bound by InitClass or InitVars, and returns Nothing
    ''' until one of them has run.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            Return Me.dcFLAG
        End Get
    End Property

    Public ReadOnly Property DatVarColumn() As DataColumn
        Get
            Return Me.dcDatVar
        End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
        Get
            Return Me.dcOraVar
        End Get
    End Property

    Public ReadOnly Property KeyPrgColumn() As DataColumn
        Get
            Return Me.dcKeyPrg
        End Get
    End Property

    Public ReadOnly Property DescrColumn() As DataColumn
        Get
            Return Me.dcDescr
        End Get
    End Property

    Public ReadOnly Property DataProdColumn() As DataColumn
        Get
            Return Me.dcDataProd
        End Get
    End Property

    Public ReadOnly Property KEYCAFColumn() As DataColumn
        Get
            Return Me.dcKEYCAF
        End Get
    End Property

    Public ReadOnly Property SocOrdColumn() As DataColumn
        Get
            Return Me.dcSocOrd
        End Get
    End Property

    Public ReadOnly Property CodSocColumn() As DataColumn
        Get
            Return Me.dcCodSoc
        End Get
    End Property

    Public ReadOnly Property DirettoColumn() As DataColumn
        Get
            Return Me.dcDiretto
        End Get
    End Property

    Public ReadOnly Property ContribColumn() As DataColumn
        Get
            Return Me.dcContrib
        End Get
    End Property

    Public ReadOnly Property OrdinamColumn() As DataColumn
        Get
            Return Me.dcOrdinam
        End Get
    End Property

    Public ReadOnly Property TipoContribColumn() As DataColumn
        Get
            Return Me.dcTipoContrib
        End Get
    End Property

    Public ReadOnly Property AccoltaColumn() As DataColumn
        Get
            Return Me.dcAccolta
        End Get
    End Property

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

    ''' <summary>
    ''' Count mirrors Rows.Count, so valid indexes for Item run from 0 to Count - 1; any other index
    ''' throws from the Rows collection.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_247Row
        Get
            Return CType(MyBase.Rows(index), _740_247Row)
        End Get
    End Property

    ''' <summary>
    ''' As with the dataset, the copied table's column fields are bound only by the InitVars call
    ''' that follows.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
        Dim cln As _740_247DataTable = CType(MyBase.Clone, _740_247DataTable)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast to _740_247Row holds. The new row stays
    ''' detached until Add_740_247Row is called.
    ''' </summary>
    Public Function New_740_247Row() As _740_247Row
        Return CType(MyBase.NewRow, _740_247Row)
    End Function

    Public Sub Remove_740_247Row(ByVal row As _740_247Row)
        MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_740_247Row(ByVal row As _740_247Row)
        MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumeration yields the rows as plain objects, so callers cast each item to _740_247Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Because every row is created through this override, all rows of the table are _740_247Row
    ''' instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _740_247Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_247Row)
    End Function

    ''' <summary>
    ''' Keys must be passed in the constraint's column order. The method returns Nothing when no row
    ''' matches, and the search needs the primary key set by InitClass or brought in by a merged
    ''' schema.
    ''' </summary>
    Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _740_247Row
        Return CType(MyBase.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _740_247Row)
    End Function
     End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes its column through DataRowBase helpers, passing the
    ''' current value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_247Row
Inherits DataRowBase
''' <summary>
''' Holds the owning table, taken once in the constructor, so each property reaches its column
''' without casting Table again.
''' </summary>
Private dt740_247 As _740_247DataTable

Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        Me.dt740_247 = CType(Me.Table, _740_247DataTable)
    End Sub

Public Property FLAG() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.FLAGColumn), Me.dt740_247.FLAGColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.FLAGColumn), Value, Me.dt740_247.FLAGColumn.ColumnName)
        End Set
    End Property

    Public Property DatVar() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.DatVarColumn), Me.dt740_247.DatVarColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.DatVarColumn), Value, Me.dt740_247.DatVarColumn.ColumnName)
        End Set
    End Property

    Public Property OraVar() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.OraVarColumn), Me.dt740_247.OraVarColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.OraVarColumn), Value, Me.dt740_247.OraVarColumn.ColumnName)
        End Set
    End Property

    Public Property KeyPrg() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.KeyPrgColumn), Me.dt740_247.KeyPrgColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.KeyPrgColumn), Value, Me.dt740_247.KeyPrgColumn.ColumnName)
        End Set
    End Property

    Public Property Descr() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.DescrColumn), Me.dt740_247.DescrColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.DescrColumn), Value, Me.dt740_247.DescrColumn.ColumnName)
        End Set
    End Property

    Public Property DataProd() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.DataProdColumn), Me.dt740_247.DataProdColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.DataProdColumn), Value, Me.dt740_247.DataProdColumn.ColumnName)
        End Set
    End Property

    Public Property KEYCAF() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.KEYCAFColumn), Me.dt740_247.KEYCAFColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.KEYCAFColumn), Value, Me.dt740_247.KEYCAFColumn.ColumnName)
        End Set
    End Property

    Public Property SocOrd() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.SocOrdColumn), Me.dt740_247.SocOrdColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.SocOrdColumn), Value, Me.dt740_247.SocOrdColumn.ColumnName)
        End Set
    End Property

    Public Property CodSoc() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.CodSocColumn), Me.dt740_247.CodSocColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.CodSocColumn), Value, Me.dt740_247.CodSocColumn.ColumnName)
        End Set
    End Property

    Public Property Diretto() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.DirettoColumn), Me.dt740_247.DirettoColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.DirettoColumn), Value, Me.dt740_247.DirettoColumn.ColumnName)
        End Set
    End Property

    Public Property Contrib() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.ContribColumn), Me.dt740_247.ContribColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.ContribColumn), Value, Me.dt740_247.ContribColumn.ColumnName)
        End Set
    End Property

    Public Property Ordinam() As Short
        Get
            Return Me.GetFieldShort(Me(Me.dt740_247.OrdinamColumn), Me.dt740_247.OrdinamColumn.ColumnName)
        End Get
        Set
            ' The value's text is searched as a substring of 0|1|2. A Short's text has no pipe
            ' character, so only 0, 1 and 2 pass; for example, 10 fails because "10" does not
            ' occur in that string. A rejected value shows a message box and returns, leaving the
            ' previous value in place.
            If Not "0|1|2".Contains(Value.ToString) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 740_247", Value.ToString))
                Return
            End If
            Me.SetField(Me(Me.dt740_247.OrdinamColumn), Value, Me.dt740_247.OrdinamColumn.ColumnName)
        End Set
    End Property

    Public Property TipoContrib() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.TipoContribColumn), Me.dt740_247.TipoContribColumn.ColumnName)
        End Get
        Set
            ' Only the whole combo codes T, N and S, an empty string or Nothing are accepted. A
            ' rejected code shows a message box and returns without writing, so the previous
            ' value stays in the row.
            If Value <> "" AndAlso Array.IndexOf("T|N|S".Split("|"c), Value) < 0 Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoContrib della tabella 740_247", Value.ToString))
                Return
            End If
            Me.SetField(Me(Me.dt740_247.TipoContribColumn), Value, Me.dt740_247.TipoContribColumn.ColumnName)
        End Set
    End Property

    Public Property Accolta() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.AccoltaColumn), Me.dt740_247.AccoltaColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.AccoltaColumn), Value, Me.dt740_247.AccoltaColumn.ColumnName)
        End Set
    End Property

    Public Property Sys_NumArc() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_247.Sys_NumArcColumn), Me.dt740_247.Sys_NumArcColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.Sys_NumArcColumn), Value, Me.dt740_247.Sys_NumArcColumn.ColumnName)
        End Set
    End Property

    Public Property Sys_Identity() As Integer
        Get
            ' The table assigns Sys_Identity by auto-increment, so writing it through this setter
            ' replaces the generated number.
            Return Me.GetFieldInt(Me(Me.dt740_247.Sys_IdentityColumn), Me.dt740_247.Sys_IdentityColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(Me.dt740_247.Sys_IdentityColumn), Value, Me.dt740_247.Sys_IdentityColumn.ColumnName)
        End Set
    End Property
     End Class
End Class

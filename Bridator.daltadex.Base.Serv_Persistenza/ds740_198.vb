' Defines an in-memory container for a single table named "740_198": its column layout, a
' five-column primary key and a row type with typed accessors. ds740_198 owns the table and caches
' a reference to it. _740_198DataTable builds the columns and the key and offers FindByKey.
' _740_198Row reads and writes each cell through its base class's field helpers, passing the cell
' value and the column name. Tables and column fields are cached references, so whenever they are
' created by another path (deserialization, Clone), InitVars must run afterwards to rebind them;
' otherwise the typed properties return Nothing and row accessors fail.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_198
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Cached reference to the table inside Tables; it is set by InitClass or rebound by InitVars
    ''' and is returned by the _740_198 property.
    ''' </summary>
    Private dt740_198 As _740_198DataTable
    
    ''' <summary>
    ''' A fresh instance builds its schema from scratch in InitClass, with no schema read from
    ''' outside.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Deserialization path: the schema travels as an XML string and the row data is loaded
    ''' afterwards from the same SerializationInfo, so the table must exist with all its columns
    ''' before GetSerializationData runs.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists at all, so only a
        ' stored Nothing reaches the Else branch that rebuilds the schema with InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge because Merge matches tables by name. Rows and
            ' columns therefore land in this _740_198DataTable instance rather than in a plain
            ' DataTable, so rows are created as _740_198Row.
            If (Not (ds.Tables("740_198")) Is Nothing) Then
                Me.Tables.Add(New _740_198DataTable(ds.Tables("740_198")))
            End If
            ' The name and constraint setting come from the serialized schema and may differ from
            ' the values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The table-copy constructor adds no columns, so MissingSchemaAction.Add is what
            ' brings in the columns and constraints from the schema. With preserveChanges False,
            ' incoming values overwrite existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge, because only now do the columns it looks up by name
            ' exist.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Loads the serialized rows into the tables just shaped by either branch.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached table field and its column fields after Tables was filled by a path other
    ''' than InitClass. If no table named "740_198" exists, the field becomes Nothing and the column
    ''' step is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt740_198 = CType(Me.Tables("740_198"),_740_198DataTable)
        If (Not (Me.dt740_198) Is Nothing) Then
            Me.dt740_198.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Order matters: EnforceConstraints is True, so the unique key built by the table's InitClass
    ''' is checked on every row added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_198"
        Me.EnforceConstraints = true
        Me.dt740_198 = New _740_198DataTable
        Me.Tables.Add(Me.dt740_198)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property, since
    ''' InitClass recreates it on construction.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as for Tables: the relation set is not persisted as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Does a linear scan that compares each table's exact runtime type with objtype, so a subclass
    ''' does not match. It returns the first match, or Nothing when none matches or the collection
    ''' is empty. The match is returned through an implicit conversion to DataTableBase, which
    ''' Option Strict Off allows, so objtype must derive from that class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objDataTable As System.Data.DataTable
        For Each objDataTable In Me.Tables
            If Object.Equals(objDataTable.GetType(), objtype) Then Return objDataTable
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_198 As _740_198DataTable
        Get
            Return Me.dt740_198
        End Get
    End Property
    
    ''' <summary>
    ''' The base Clone copies the schema but not the cached field, so InitVars rebinds dt740_198 to
    ''' the clone's own table instead of leaving it Nothing.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_198 = CType(MyBase.Clone,ds740_198)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table with one cached DataColumn field per column. The fields are filled either by
    ''' InitClass, which creates the columns, or by InitVars, which finds existing columns by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_198DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each dc field is a direct reference into Columns, so row accessors avoid name lookups on
        ''' every read or write.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcRedd As Global.System.Data.DataColumn
        
        Private dcFondi As Global.System.Data.DataColumn
        
        Private dcCredEstero As Global.System.Data.DataColumn
        
        Private dcRit As Global.System.Data.DataColumn
        
        Private dcEccImp As Global.System.Data.DataColumn
        
        Private dcAltriCred As Global.System.Data.DataColumn
        
        Private dcAccVers As Global.System.Data.DataColumn
        
        Private dcImpEst As Global.System.Data.DataColumn
        
        Private dcTrustEstero As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the columns first, then sets the same five base-class properties as the
        ''' table-copy constructor does.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_198")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Only the TableName is taken from the passed table; no columns or rows are copied. The
        ''' column fields stay Nothing until columns are added (for example by Merge) and InitVars
        ''' is called.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Looks up each column by name. DataColumnCollection returns Nothing for an absent name,
        ''' so a missing column leaves its field Nothing rather than throwing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcRedd = MyBase.Columns("Redd")
            Me.dcFondi = MyBase.Columns("Fondi")
            Me.dcCredEstero = MyBase.Columns("CredEstero")
            Me.dcRit = MyBase.Columns("Rit")
            Me.dcEccImp = MyBase.Columns("EccImp")
            Me.dcAltriCred = MyBase.Columns("AltriCred")
            Me.dcAccVers = MyBase.Columns("AccVers")
            Me.dcImpEst = MyBase.Columns("ImpEst")
            Me.dcTrustEstero = MyBase.Columns("TrustEstero")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order, which sets their ordinal positions. String columns
        ''' get a MaxLength, so assigning a longer string, for example 12 characters to CodFis
        ''' (limit 11), raises an ArgumentException. The Long columns have no length limit.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' Marks the column through ExtendedProperties only; the key actually enforced is the
            ' UniqueConstraint built at the end of InitClass.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcRedd = New Global.System.Data.DataColumn("Redd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedd)
            Me.dcFondi = New Global.System.Data.DataColumn("Fondi", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFondi)
            Me.dcCredEstero = New Global.System.Data.DataColumn("CredEstero", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredEstero)
            Me.dcRit = New Global.System.Data.DataColumn("Rit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRit)
            Me.dcEccImp = New Global.System.Data.DataColumn("EccImp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccImp)
            Me.dcAltriCred = New Global.System.Data.DataColumn("AltriCred", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCred)
            Me.dcAccVers = New Global.System.Data.DataColumn("AccVers", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccVers)
            Me.dcImpEst = New Global.System.Data.DataColumn("ImpEst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEst)
            Me.dcTrustEstero = New Global.System.Data.DataColumn("TrustEstero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTrustEstero.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrustEstero)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' The key columns and Sys_NumDic reject DBNull. Sys_Identity is filled automatically
            ' when a row is created: with seed 1 and step 1, the first new row gets 1, the second
            ' 2, and so on.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default or auto-increment, so it must be set before the row is
            ' added, or Add fails with a null-not-allowed error.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The isPrimaryKey argument True makes these five columns the table's PrimaryKey,
            ' which also makes them non-nullable and is what FindByKey relies on. Two rows that
            ' agree on all five values are rejected, but agreement on four is allowed.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_198", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ReddColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRedd
            End Get
        End Property
        
        Public ReadOnly Property FondiColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFondi
            End Get
        End Property
        
        Public ReadOnly Property CredEsteroColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCredEstero
            End Get
        End Property
        
        Public ReadOnly Property RitColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRit
            End Get
        End Property
        
        Public ReadOnly Property EccImpColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcEccImp
            End Get
        End Property
        
        Public ReadOnly Property AltriCredColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCred
            End Get
        End Property
        
        Public ReadOnly Property AccVersColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAccVers
            End Get
        End Property
        
        Public ReadOnly Property ImpEstColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property
        
        Public ReadOnly Property TrustEsteroColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcTrustEstero
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so it is 0 on an empty table.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access into Rows; an index outside 0 to Count-1 raises an exception from the
        ''' row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_198Row
            Get
                Return CType(Me.Rows(index),_740_198Row)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the container's Clone, the clone's column fields must be rebound to its own
        ''' columns after the base copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_198DataTable = CType(MyBase.Clone,_740_198DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The row is created detached, with Sys_Identity already assigned, and is not in Rows
        ''' until Add_740_198Row is called.
        ''' </summary>
        Public Function New_740_198Row() As _740_198Row
            Return CType(Me.NewRow,_740_198Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion is kept for it.
        ''' </summary>
        Public Sub Remove_740_198Row(ByVal row As _740_198Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding checks the five-column unique key and the non-null columns, because
        ''' EnforceConstraints is True on the container.
        ''' </summary>
        Public Sub Add_740_198Row(ByVal row As _740_198Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each walk the rows; items come back as Object and need a cast to _740_198Row.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' This override is what makes NewRow, Merge and loads produce _740_198Row instances, which
        ''' the casts in Item and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_198Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_198Row)
        End Function
        
        ''' <summary>
        ''' Arguments must follow the key order of the unique constraint. For example,
        ''' FindByKey("A1", "B", "C", "001", 3) returns the row holding exactly those five values,
        ''' or Nothing if none does.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_198Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_198Row)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Typed row whose properties pass the cell value and the column name to helpers of its base
    ''' class. The indexed Long overloads let the caller supply the bolNegative flag that the plain
    ''' getter fixes at False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_198Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_198 As _740_198DataTable
        
        ''' <summary>
        ''' Caches the owning table cast to the typed class; its column fields must already be
        ''' bound, or every property below fails.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_198 = CType(Me.Table,_740_198DataTable)
        End Sub
        
        ''' <summary>
        ''' Reads through the current value of the cell, so on a row already marked Deleted the
        ''' indexer throws before the base helper is reached.
        ''' </summary>
        Public Property FLAG As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.FLAGColumn), Me.dt740_198.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.FLAGColumn), value, Me.dt740_198.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.DatVarColumn), Me.dt740_198.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.DatVarColumn), value, Me.dt740_198.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.OraVarColumn), Me.dt740_198.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.OraVarColumn), value, Me.dt740_198.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.FlagEditColumn), Me.dt740_198.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.FlagEditColumn), value, Me.dt740_198.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.ChiavePadreDicColumn), Me.dt740_198.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.ChiavePadreDicColumn), value, Me.dt740_198.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.ChiavePadreCustomColumn), Me.dt740_198.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.ChiavePadreCustomColumn), value, Me.dt740_198.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.ChiaveCustomColumn), Me.dt740_198.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.ChiaveCustomColumn), value, Me.dt740_198.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.CodFisColumn), Me.dt740_198.CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.CodFisColumn), value, Me.dt740_198.CodFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain getter always passes False for bolNegative; use the indexed Redd(bolNegative)
        ''' overload to pass True.
        ''' </summary>
        Public Property Redd As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.ReddColumn), Me.dt740_198.ReddColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.ReddColumn), value, Me.dt740_198.ReddColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, because only the getter takes the extra flag; writing still goes through the
        ''' plain Redd property.
        ''' </summary>
        Public ReadOnly Property Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.ReddColumn), Me.dt740_198.ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fondi As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.FondiColumn), Me.dt740_198.FondiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.FondiColumn), value, Me.dt740_198.FondiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.FondiColumn), Me.dt740_198.FondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredEstero As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.CredEsteroColumn), Me.dt740_198.CredEsteroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.CredEsteroColumn), value, Me.dt740_198.CredEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.CredEsteroColumn), Me.dt740_198.CredEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Rit As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.RitColumn), Me.dt740_198.RitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.RitColumn), value, Me.dt740_198.RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.RitColumn), Me.dt740_198.RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccImp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.EccImpColumn), Me.dt740_198.EccImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.EccImpColumn), value, Me.dt740_198.EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.EccImpColumn), Me.dt740_198.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCred As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.AltriCredColumn), Me.dt740_198.AltriCredColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.AltriCredColumn), value, Me.dt740_198.AltriCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.AltriCredColumn), Me.dt740_198.AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccVers As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.AccVersColumn), Me.dt740_198.AccVersColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.AccVersColumn), value, Me.dt740_198.AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.AccVersColumn), Me.dt740_198.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpEst As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.ImpEstColumn), Me.dt740_198.ImpEstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.ImpEstColumn), value, Me.dt740_198.ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_198.ImpEstColumn), Me.dt740_198.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrustEstero As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.TrustEsteroColumn), Me.dt740_198.TrustEsteroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.TrustEsteroColumn), value, Me.dt740_198.TrustEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_198.Sys_NumArcColumn), Me.dt740_198.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.Sys_NumArcColumn), value, Me.dt740_198.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this overwrites the auto-incremented value, and because it is part of the key,
        ''' the new value must not repeat another row's full key.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_198.Sys_IdentityColumn), Me.dt740_198.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.Sys_IdentityColumn), value, Me.dt740_198.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumDic is not part of the key but rejects DBNull, so set it before the row is added.
        ''' </summary>
        Public Property Sys_NumDic As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_198.Sys_NumDicColumn), Me.dt740_198.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_198.Sys_NumDicColumn), value, Me.dt740_198.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

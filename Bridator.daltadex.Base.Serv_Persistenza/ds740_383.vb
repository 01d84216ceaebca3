' Defines a typed DataSet with a single table named "740_383". It also nests that table's typed
' table and row classes. A new instance builds the schema in code through InitClass. A
' deserialized instance rebuilds the schema from an XML schema string, merges it in and then
' rebinds its cached references through InitVars. Row properties reach their cells through the
' column fields cached on the typed table, so InitVars must run after any path that creates
' columns without InitClass, such as deserialization or Clone. The table's three-column primary
' key drives FindByKey, and its auto-increment identity column numbers new rows.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds740_383
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars and returned by the _740_383 property; it
    ''' is Nothing when a deserialized schema has no table named "740_383".
    ''' </summary>
    Private dt740_383 As _740_383DataTable
    
    ''' <summary>
    ''' Builds the schema from scratch, with no data.
    ''' </summary>
    Public Sub New()
        InitClass
    End Sub
    
    Protected Sub New( info As SerializationInfo,  context As StreamingContext)
        ' Reads the schema string stored under "XmlSchema"; when it is Nothing, the Else branch
        ' builds the default schema instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If not strSchema is Nothing Then
            Dim ds As New DataSet()
            ' ReadXmlSchema loads structure only, so the temporary DataSet gets tables and columns
            ' but no rows.
            ds.ReadXmlSchema(new XmlTextReader(new System.IO.StringReader(strSchema)))
            If not ds.Tables("740_383") Is Nothing Then
                ' The typed table is created through its table constructor, which copies only the
                ' name and runs no InitClass, so at this point it has no columns.
                Tables.Add(New _740_383DataTable(ds.Tables("740_383")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because the typed table has the same name as the schema's table, merging with
            ' MissingSchemaAction.Add copies the schema's columns into it; passing False means
            ' changes are not preserved.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the merge, because only then do the columns exist for InitVars to
            ' look up by name.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Reads the serialized contents from info into the structure built above, so the schema
        ' has to be in place before this call.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the table field and, through the table's own InitVars, its column fields to whatever
    ''' is now in Tables; used after deserialization and cloning, when InitClass has not run.
    ''' </summary>
    Friend Sub InitVars
        ' If no table has this name the field becomes Nothing and the column rebinding below is
        ' skipped.
        Me.dt740_383 = CType(Me.Tables("740_383"),_740_383DataTable)
        If (Not (Me.dt740_383) Is Nothing) Then
            Me.dt740_383.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Default schema for a new instance: one typed table whose InitClass creates all columns and
    ''' the unique key.
    ''' </summary>
    Private Sub InitClass
        DataSetName = "ds740_383"
        ' With constraints enforced, adding a row that repeats an existing Codice, Sys_ProcessId
        ' and Sys_UserNumber combination fails.
        EnforceConstraints = true
        Me.dt740_383 = New _740_383DataTable()
        Me.Tables.Add(Me.dt740_383)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as its own property; the
    ''' schema travels as the XML schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same reason as for Tables: relations are not serialized as a separate property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Funzione di utilità per cercare una tabella nel dataset in base al tipo della stessa.
    ''' </summary>
    ''' <param name="objType">Tipo della tabella da cercare.</param>
    ''' <returns>La tabella cercata.</returns>
    Public Function GetTabellaByType(ByVal objType As Type) As DataTableBase
        ' The match is on the exact runtime type, so a table of a derived type does not match a
        ' base type; the first match wins.
        Dim objTable As DataTable
        For Each objTable In Me.Tables
            If Object.Equals(objTable.GetType(), objType) Then
                Return CType(objTable, DataTableBase)
            End If
        Next
        ' No table of that exact type, for example a type from another DataSet, gives Nothing
        ' rather than an error.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field, so it reflects the most recent InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_383() As _740_383DataTable
        Get
            Return Me.dt740_383
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies structure but not rows.
        Dim cln As ds740_383 = CType(MyBase.Clone,ds740_383)
        ' Rebinds the clone's table and column fields to the clone's own table, so its rows and
        ' the _740_383 property do not depend on this instance's fields.
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table: it keeps one DataColumn field per column and creates _740_383Row objects for
    ''' its rows.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _740_383DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' Column fields are filled either by InitClass, which creates the columns, or by InitVars,
        ''' which finds existing ones by name; each row property reads its cell through one of them.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcCodice As DataColumn
        
        Private dcDescr As DataColumn
        
        Private dcNorma As DataColumn
        
        Private dcManuale As DataColumn
        
        Private dcDataVar As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_ProcessId As DataColumn
        
        Private dcSys_UserNumber As DataColumn
        
        ''' <summary>
        ''' Creates the full column set and key, then sets the DataTableBase settings that both
        ''' constructors share.
        ''' </summary>
        Friend Sub New
                MyBase.New("740_383")
            InitClass
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Takes only the name of the given table, not its columns; callers must supply columns, as
        ''' the DataSet's serialization constructor does through Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New( table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars
            ' A name missing from Columns leaves the matching field Nothing, and any row property
            ' that uses it then fails.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcCodice = MyBase.Columns("Codice")
            Me.dcDescr = MyBase.Columns("Descr")
            Me.dcNorma = MyBase.Columns("Norma")
            Me.dcManuale = MyBase.Columns("Manuale")
            Me.dcDataVar = MyBase.Columns("DataVar")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass
            ' Each string column gets a MaxLength, and values longer than it are rejected; for
            ' example, "A001" is four characters and does not fit Codice, which allows 3.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodice.MaxLength = 3
            ' Only Codice carries the "PK" extended property, while the unique key added at the
            ' end spans three columns.
            Me.dcCodice.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcCodice)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 60
            MyBase.Columns.Add(Me.dcDescr)
            Me.dcNorma = New DataColumn("Norma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNorma.MaxLength = 40
            MyBase.Columns.Add(Me.dcNorma)
            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
            MyBase.Columns.Add(Me.dcManuale)
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVar)
            ' Sys_Identity cannot be null and numbers new rows itself: seed 1 and step 1 give 1,
            ' 2, 3 to the first three rows added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes this the primary key, which also forbids nulls in all three
            ' columns; rows "A01",5,2 and "A01",5,3 can coexist, but a second "A01",5,2 is
            ' rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_383", New DataColumn() {Me.dcCodice, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
        End Sub
        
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
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return Me.dcCodice
            End Get
        End Property
        
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property
        
        Public ReadOnly Property NormaColumn() As DataColumn
            Get
                Return Me.dcNorma
            End Get
        End Property
        
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property
        
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property
        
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
        ''' Same value as Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item( index As Integer) As _740_383Row
            Get
                Return CType(Rows(index),_740_383Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' Structure only; InitVars then points the clone's column fields at its own columns
            ' rather than at this table's.
            Dim cln As _740_383DataTable = CType(MyBase.Clone,_740_383DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_383Row() As _740_383Row
            ' The row comes from NewRowFromBuilder, so it is a _740_383Row; it stays detached
            ' until it is passed to Add_740_383Row.
            Return CType(MyBase.NewRow,_740_383Row)
        End Function
        
        Public Sub Remove_740_383Row( row As _740_383Row)
            Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_383Row( row As _740_383Row)
            ' Adding validates MaxLength values and the unique key, and assigns Sys_Identity.
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRow objects, which are _740_383Row instances.
            Return Me.Rows.GetEnumerator
        End Function
        
        protected Overrides Function NewRowFromBuilder( builder As DataRowBuilder) As DataRow
            ' The framework calls this for every row the table creates, which is why the casts to
            ' _740_383Row in Item, New_740_383Row and FindByKey hold.
            Return new _740_383Row(builder)
        End Function
        
        protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_383Row)
        End Function
        
        Public Function FindByKey( Codice As String,  Sys_ProcessId As Integer,  Sys_UserNumber As Integer) As _740_383Row
            ' The values must follow the primary key's column order: Codice, Sys_ProcessId,
            ' Sys_UserNumber; when no row matches, the result is Nothing.
            Return CType(Me.Rows.Find(New Object() {Codice, Sys_ProcessId, Sys_UserNumber}),_740_383Row)
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row: each property passes its cell through the DataRowBase helpers, with the column
    ''' taken from the owning table's cached fields.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _740_383Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Owning typed table, set once when the row is built.
        ''' </summary>
        Private dt740_383 As _740_383DataTable
        
        Friend Sub New( rb As DataRowBuilder)
                MyBase.New(rb)
            ' This cast holds because rows are only built by the table's NewRowFromBuilder.
            Me.dt740_383 = CType(Me.Table,_740_383DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.FLAGColumn
                ' Passes the raw cell value and the column name to GetFieldString; every string
                ' property below follows this pattern.
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.FLAGColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.FLAGColumn
                ' Passes the current cell value, the new value and the column name to SetField;
                ' every setter in this class follows this pattern.
                Me.SetField(Me(objcol), value, Me.dt740_383.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.DatVarColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.DatVarColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.DatVarColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.OraVarColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.OraVarColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.OraVarColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.FlagEditColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.FlagEditColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.FlagEditColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property Codice() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.CodiceColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.CodiceColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.CodiceColumn
                ' Codice is part of the primary key, so changing it on an attached row is checked
                ' against the unique key.
                Me.SetField(Me(objcol), value, Me.dt740_383.CodiceColumn.ColumnName)
            End Set
        End Property
        
        Public Property Descr() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.DescrColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.DescrColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.DescrColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.DescrColumn.ColumnName)
            End Set
        End Property
        
        Public Property Norma() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.NormaColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.NormaColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.NormaColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.NormaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Manuale() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.ManualeColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.ManualeColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.ManualeColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.ManualeColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataVar() As String
            Get
                Dim ret As String
                Dim objcol As DataColumn = Me.dt740_383.DataVarColumn
                ret = Me.GetFieldString(Me(objcol), Me.dt740_383.DataVarColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.DataVarColumn
                Me.SetField(Me(objcol), value, Me.dt740_383.DataVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim ret As Integer
                Dim objcol As DataColumn = Me.dt740_383.Sys_IdentityColumn
                ' Integer properties use GetFieldInt with the same argument pattern as the string
                ' getters.
                ret = Me.GetFieldInt(Me(objcol), Me.dt740_383.Sys_IdentityColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.Sys_IdentityColumn
                ' Assigning here replaces the number that auto-increment gave the row.
                Me.SetField(Me(objcol), value, Me.dt740_383.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Dim ret As Integer
                Dim objcol As DataColumn = Me.dt740_383.Sys_ProcessIdColumn
                ret = Me.GetFieldInt(Me(objcol), Me.dt740_383.Sys_ProcessIdColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.Sys_ProcessIdColumn
                ' Sys_ProcessId is part of the primary key, together with Codice and
                ' Sys_UserNumber.
                Me.SetField(Me(objcol), value, Me.dt740_383.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Dim ret As Integer
                Dim objcol As DataColumn = Me.dt740_383.Sys_UserNumberColumn
                ret = Me.GetFieldInt(Me(objcol), Me.dt740_383.Sys_UserNumberColumn.ColumnName)
                Return ret
            End Get
            Set
                Dim objcol As DataColumn = Me.dt740_383.Sys_UserNumberColumn
                ' Sys_UserNumber is the last of the three primary key columns.
                Me.SetField(Me(objcol), value, Me.dt740_383.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
End Class

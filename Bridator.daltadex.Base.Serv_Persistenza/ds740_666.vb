' Defines a typed DataSet with one table, "740_666", made of flag and text columns, three key
' strings, an archive code, an auto-numbered identity and a group of P56_ columns of Int16,
' Decimal, Int64 and string types. The schema is built either from code (InitClass) or from an XML
' schema carried in serialization data, and InitVars then binds the typed column fields to
' whatever columns the collection actually holds. That binding must follow any step that replaces
' or copies columns, which is why both Clone overrides call it. The nested table class supplies
' the columns, a five-column primary key and typed add, remove, find and enumeration. The nested
' row class caches its table and routes every field through base helpers by column name, while
' four setters check the value against a fixed list and show a message box instead of storing it
' when it is refused.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_666
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Typed handle to the single table; it stays Nothing when a deserialized schema has no
    ''' "740_666" table, and then the _740_666 property returns Nothing.
    ''' </summary>
    Private dt740_666 As _740_666DataTable
    
    ''' <summary>
    ''' Used for a fresh instance: the whole schema comes from InitClass, with no data.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Deserialization path. info.GetValue throws if the "XmlSchema" entry is absent, so a stream
    ''' without it cannot reach the Else branch through a missing key, only through a Nothing value.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            ' A scratch DataSet parses the schema text, so the typed table can be created first
            ' and the columns merged into it afterwards.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_666")) Is Nothing) Then
                ' The typed table is added before Merge so that Merge fills this instance, matched
                ' by name, instead of adding a plain DataTable; the constructor used here copies
                ' only the table name, not the columns.
                Me.Tables.Add(New _740_666DataTable(ds.Tables("740_666")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates every column and any other table from the parsed
            ' schema. Only after this do the named columns exist for InitVars to bind.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' No schema text: build the schema from code, as the parameterless constructor does.
            Me.InitClass
        End If
        ' Reads the serialized row data into the tables that now exist, so it must come after the
        ' schema has been built on either branch.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the typed field and, through the table's own InitVars, every column field by name.
    ''' It is needed whenever the Tables collection was filled by something other than InitClass,
    ''' such as Merge or Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_666 = CType(Me.Tables("740_666"),_740_666DataTable)
        If (Not (Me.dt740_666) Is Nothing) Then
            Me.dt740_666.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema from code. EnforceConstraints set to true makes the table's unique key and
    ''' non-null columns enforced on every row change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_666"
        Me.EnforceConstraints = true
        Me.dt740_666 = New _740_666DataTable
        Me.Tables.Add(Me.dt740_666)
    End Sub
    
    ''' <summary>
    ''' Returning false keeps designer serialization from persisting the Tables collection; the
    ''' schema is rebuilt by InitClass or from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this DataSet defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Compares runtime types exactly, so a subclass of objtype does not match. It returns the
    ''' first hit in collection order, or Nothing when no table matches. Passing
    ''' GetType(ds740_666._740_666DataTable) returns the one table built here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables
            If Object.Equals(tab.GetType, objtype) Then
                ' The cast succeeds only for tables that derive from DataTableBase, which the
                ' typed table here does.
                Return CType(tab,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_666() As _740_666DataTable
        Get
            Return Me.dt740_666
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies schema only, not rows. InitVars then points the clone's typed
        ' field at the table the clone actually holds.
        Dim cln As ds740_666 = CType(MyBase.Clone,ds740_666)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_666DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcP56_Codice As DataColumn
        
        Private dcP56_Anno As DataColumn
        
        Private dcP56_ImportoSpesa As DataColumn
        
        Private dcP56_Perc As DataColumn
        
        Private dcP56_Importo As DataColumn
        
        Private dcP56_ImportoCalc As DataColumn
        
        Private dcP56_PerC4 As DataColumn
        
        Private dcP56_Rata As DataColumn
        
        Private dcP56_Opzione As DataColumn
        
        Private dcP56_ImportoRata As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Used by InitClass of the DataSet: creates all columns, then assigns the same five base
        ''' settings as the other constructor, so tables built either way carry equal values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_666")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Used on the deserialization path. Only the name is taken from the given table, and no
        ''' columns are created here; they arrive later through Merge, and InitVars binds them
        ''' afterwards.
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
        ''' Looks each column up by name. A column missing from the collection leaves its field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcP56_Codice = MyBase.Columns("P56_Codice")
            Me.dcP56_Anno = MyBase.Columns("P56_Anno")
            Me.dcP56_ImportoSpesa = MyBase.Columns("P56_ImportoSpesa")
            Me.dcP56_Perc = MyBase.Columns("P56_Perc")
            Me.dcP56_Importo = MyBase.Columns("P56_Importo")
            Me.dcP56_ImportoCalc = MyBase.Columns("P56_ImportoCalc")
            Me.dcP56_PerC4 = MyBase.Columns("P56_PerC4")
            Me.dcP56_Rata = MyBase.Columns("P56_Rata")
            Me.dcP56_Opzione = MyBase.Columns("P56_Opzione")
            Me.dcP56_ImportoRata = MyBase.Columns("P56_ImportoRata")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order. MaxLength on a string column makes a longer value
        ''' raise an error when it is assigned; for example, a seven-character DatVar is refused
        ''' because its limit is 6.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is stored only as column metadata; nothing in this file
            ' reads it.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 and the other value-type columns below have no MaxLength, and none has a
            ' default value, so unset cells hold DBNull.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcP56_Codice = New DataColumn("P56_Codice", GetType(System.Int16),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_Codice)
            Me.dcP56_Anno = New DataColumn("P56_Anno", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcP56_Anno.MaxLength = 4
            MyBase.Columns.Add(Me.dcP56_Anno)
            Me.dcP56_ImportoSpesa = New DataColumn("P56_ImportoSpesa", GetType(System.Decimal),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_ImportoSpesa)
            Me.dcP56_Perc = New DataColumn("P56_Perc", GetType(System.Decimal),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_Perc)
            Me.dcP56_Importo = New DataColumn("P56_Importo", GetType(System.Int64),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_Importo)
            Me.dcP56_ImportoCalc = New DataColumn("P56_ImportoCalc", GetType(System.Int64),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_ImportoCalc)
            Me.dcP56_PerC4 = New DataColumn("P56_PerC4", GetType(System.Int16),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_PerC4)
            Me.dcP56_Rata = New DataColumn("P56_Rata", GetType(System.Int16),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_Rata)
            Me.dcP56_Opzione = New DataColumn("P56_Opzione", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcP56_Opzione.MaxLength = 1
            MyBase.Columns.Add(Me.dcP56_Opzione)
            Me.dcP56_ImportoRata = New DataColumn("P56_ImportoRata", GetType(System.Int64),Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP56_ImportoRata)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String),Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers rows itself: with seed 1 and step 1, the first row gets 1, the
            ' next 2, and so on. It is also the last part of the key, which keeps keys distinct
            ' when the other four parts repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32),Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and accepts no null, so it must be assigned before the row
            ' is added to the table, or the add fails.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32),Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The last argument makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey relies on. Key columns also stop accepting null, so the three Chiave
            ' columns and Sys_NumArc must be filled before a row is added.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_666", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity},true))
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
        
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property P56_CodiceColumn() As DataColumn
            Get
                Return Me.dcP56_Codice
            End Get
        End Property
        
        Public ReadOnly Property P56_AnnoColumn() As DataColumn
            Get
                Return Me.dcP56_Anno
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoSpesaColumn() As DataColumn
            Get
                Return Me.dcP56_ImportoSpesa
            End Get
        End Property
        
        Public ReadOnly Property P56_PercColumn() As DataColumn
            Get
                Return Me.dcP56_Perc
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoColumn() As DataColumn
            Get
                Return Me.dcP56_Importo
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoCalcColumn() As DataColumn
            Get
                Return Me.dcP56_ImportoCalc
            End Get
        End Property
        
        Public ReadOnly Property P56_PerC4Column() As DataColumn
            Get
                Return Me.dcP56_PerC4
            End Get
        End Property
        
        Public ReadOnly Property P56_RataColumn() As DataColumn
            Get
                Return Me.dcP56_Rata
            End Get
        End Property
        
        Public ReadOnly Property P56_OpzioneColumn() As DataColumn
            Get
                Return Me.dcP56_Opzione
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoRataColumn() As DataColumn
            Get
                Return Me.dcP56_ImportoRata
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
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based; an index outside 0 to Count minus 1 raises an error from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_666Row
            Get
                Return CType(MyBase.Rows(index),_740_666Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies columns and constraints but no rows; InitVars rebinds this
            ' clone's column fields to its own columns.
            Dim cln As _740_666DataTable = CType(MyBase.Clone,_740_666DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The new row is detached: it is typed through NewRowFromBuilder but joins the table only
        ''' through Add_740_666Row.
        ''' </summary>
        Public Function New_740_666Row() As _740_666Row
            Return CType(MyBase.NewRow,_740_666Row)
        End Function
        
        Public Sub Remove_740_666Row(ByVal row As _740_666Row)
            ' Rows.Remove takes the row out of the collection outright, so no Deleted row remains
            ' in the table's change tracking.
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_666Row(ByVal row As _740_666Row)
            ' Adding checks MaxLength, the non-null columns and the five-column unique key; a
            ' duplicate key is refused with an error.
            MyBase.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows as DataRow objects, each castable to _740_666Row because every row is
        ''' created through NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Overriding the factory makes NewRow and loaded rows instances of the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_666Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_666Row)
        End Function
        
        ''' <summary>
        ''' Values must follow the key column order declared in InitClass. FindByKey("A", "B", "C",
        ''' "D", 7) returns the row whose five key cells equal these values, or Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_666Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_666Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_666Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Cached at construction so that every property reaches its typed column without a lookup.
        ''' </summary>
        Private dt740_666 As _740_666DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is the table whose builder created the row, so the cast always gets the typed
            ' table.
            Me.dt740_666 = CType(Me.Table,_740_666DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                ' Each getter reads the raw cell through Item and hands it, with the column name,
                ' to a base helper for conversion. Each setter passes the current cell, the new
                ' value and the name to SetField.
                Return Me.GetFieldString(Me.Item(Me.dt740_666.FLAGColumn), Me.dt740_666.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.FLAGColumn), value, Me.dt740_666.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.DatVarColumn), Me.dt740_666.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.DatVarColumn), value, Me.dt740_666.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.OraVarColumn), Me.dt740_666.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.OraVarColumn), value, Me.dt740_666.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.FlagEditColumn), Me.dt740_666.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.FlagEditColumn), value, Me.dt740_666.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.ChiavePadreDicColumn), Me.dt740_666.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.ChiavePadreDicColumn), value, Me.dt740_666.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.ChiavePadreCustomColumn), Me.dt740_666.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.ChiavePadreCustomColumn), value, Me.dt740_666.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.ChiaveCustomColumn), Me.dt740_666.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.ChiaveCustomColumn), value, Me.dt740_666.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_666.CalcoloColumn), Me.dt740_666.CalcoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt740_666.CalcoloColumn), value, Me.dt740_666.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property P56_Codice() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_666.P56_CodiceColumn), Me.dt740_666.P56_CodiceColumn.ColumnName)
            End Get
            Set
                ' The check tests whether the number's text occurs in the list string. Digits 0 to
                ' 5 pass; for example, 12 is refused because "12" never appears, and any negative
                ' value fails because of its minus sign.
                If (Not ("0|1|2|3|4|5".Contains(value.ToString))) Then
                    ' A refused value stores nothing, so the cell keeps its previous value, and
                    ' the caller gets no exception, only the message box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice della tabella 740_666", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_666.P56_CodiceColumn), value, Me.dt740_666.P56_CodiceColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.P56_AnnoColumn), Me.dt740_666.P56_AnnoColumn.ColumnName)
            End Get
            Set
                ' Only whole entries of the list pass, such as "2024" and the four spaces, and the
                ' empty string; partial texts such as "202" are refused. A Nothing value skips the
                ' check without any message and is stored, which clears the column.
                If (value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0) Then
                    ' Refusal leaves the cell unchanged, as with the numeric choice fields.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno della tabella 740_666", value.ToString))
                Else
                    Me.SetField(Of String)(Me.Item(Me.dt740_666.P56_AnnoColumn), value, Me.dt740_666.P56_AnnoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_ImportoSpesa() As Decimal
            Get
                ' The plain getter forwards False as the last helper argument; the overload below
                ' forwards the caller's flag instead.
                Return Me.GetFieldDec(Me.Item(Me.dt740_666.P56_ImportoSpesaColumn), Me.dt740_666.P56_ImportoSpesaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_666.P56_ImportoSpesaColumn), value, Me.dt740_666.P56_ImportoSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same read as the plain getter, with bolNegative passed through unchanged; there
                ' is no matching setter.
                Return Me.GetFieldDec(Me.Item(Me.dt740_666.P56_ImportoSpesaColumn), Me.dt740_666.P56_ImportoSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_666.P56_PercColumn), Me.dt740_666.P56_PercColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_666.P56_PercColumn), value, Me.dt740_666.P56_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_666.P56_PercColumn), Me.dt740_666.P56_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_Importo() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoColumn), Me.dt740_666.P56_ImportoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_666.P56_ImportoColumn), value, Me.dt740_666.P56_ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoColumn), Me.dt740_666.P56_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_ImportoCalc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoCalcColumn), Me.dt740_666.P56_ImportoCalcColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_666.P56_ImportoCalcColumn), value, Me.dt740_666.P56_ImportoCalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoCalcColumn), Me.dt740_666.P56_ImportoCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_PerC4() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_666.P56_PerC4Column), Me.dt740_666.P56_PerC4Column.ColumnName)
            End Get
            Set
                ' Substring test as in P56_Codice: only 0, 1, 2 and 3 pass, so 4 is refused and
                ' the cell keeps its old value.
                If (Not ("0|1|2|3".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_PerC4 della tabella 740_666", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_666.P56_PerC4Column), value, Me.dt740_666.P56_PerC4Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_Rata() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_666.P56_RataColumn), Me.dt740_666.P56_RataColumn.ColumnName)
            End Get
            Set
                ' Only 0, 2 and 3 pass; 1 does not appear as text in "0|2|3", so it is refused
                ' with a message.
                If (Not ("0|2|3".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata della tabella 740_666", value.ToString))
                Else
                    Me.SetField(Of Short)(Me.Item(Me.dt740_666.P56_RataColumn), value, Me.dt740_666.P56_RataColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P56_Opzione() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.P56_OpzioneColumn), Me.dt740_666.P56_OpzioneColumn.ColumnName)
            End Get
            Set
                ' Unlike the other choice fields, P56_Opzione has no list check; only its
                ' MaxLength of 1 limits it.
                Me.SetField(Of String)(Me.Item(Me.dt740_666.P56_OpzioneColumn), value, Me.dt740_666.P56_OpzioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property P56_ImportoRata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoRataColumn), Me.dt740_666.P56_ImportoRataColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_666.P56_ImportoRataColumn), value, Me.dt740_666.P56_ImportoRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_666.P56_ImportoRataColumn), Me.dt740_666.P56_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_666.Sys_NumArcColumn), Me.dt740_666.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_666.Sys_NumArcColumn), value, Me.dt740_666.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_666.Sys_IdentityColumn), Me.dt740_666.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' Writing this overrides the auto-numbered value. Because it is part of the key, a
                ' value that duplicates another row's full key is refused by the unique
                ' constraint, and a changed value also changes what FindByKey finds.
                Me.SetField(Of Integer)(Me.Item(Me.dt740_666.Sys_IdentityColumn), value, Me.dt740_666.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_666.Sys_NumDicColumn), Me.dt740_666.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' Must be set before the row is added, because the column accepts no null and has
                ' no default.
                Me.SetField(Of Integer)(Me.Item(Me.dt740_666.Sys_NumDicColumn), value, Me.dt740_666.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

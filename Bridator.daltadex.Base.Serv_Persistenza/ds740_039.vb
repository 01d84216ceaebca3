' Defines a typed ADO.NET DataSet that holds one table, 740_039, together with its typed table and
' row classes. The DataSet either builds the table itself or, when deserialized, rebuilds it from
' the XmlSchema entry. In both cases, and in Clone, the cached table and column fields are then
' rebound by name through InitVars. The table declares twelve columns and a five-column primary
' key, and it creates _740_039Row objects through NewRowFromBuilder. Each row property reads or
' writes its cell through the base helpers GetFieldString, GetFieldLong, GetFieldInt and SetField,
' reaching the column through the row's cached owning table.
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_039
	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the single table, set by InitClass or InitVars and returned by the
	''' _740_039 property. It must be refreshed whenever the Tables collection is rebuilt.
	''' </summary>
	Private dt740_039 As _740_039DataTable

#Region " Costruzione DataSet & Initialization "
	''' <summary>
	''' Builds a fresh, empty instance whose table and columns come from InitClass rather than from
	''' any schema.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor. When the serialized info carries an XmlSchema string, the
	''' schema is read into a scratch DataSet that shapes this one; otherwise the fixed layout from
	''' InitClass is used. Either way, GetSerializationData then loads the serialized content into
	''' the tables prepared here.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when there is no XmlSchema entry, so the Else branch
        ' runs only when the entry exists but holds Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If strSchema Is Nothing = False Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table takes only the schema table's name. Its columns arrive through the
            ' Merge below, where MissingSchemaAction.Add supplies every column that the empty
            ' typed table lacks.
            If ds.Tables("740_039") Is Nothing = False Then
                Me.Tables.Add(New _740_039DataTable(ds.Tables("740_039")))
            End If

            ' The DataSet name and constraint enforcement come from the schema here, not from the
            ' InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge, because InitVars finds the columns by name; before the
            ' Merge they do not exist and every column field would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

	''' <summary>
	''' Tables(name) yields Nothing when no table named 740_039 exists. In that case the column
	''' rebinding is skipped and the _740_039 property returns Nothing.
	''' </summary>
	Friend Sub InitVars()
		dt740_039 = CType(Me.Tables("740_039"), _740_039DataTable)
		If dt740_039 Is Nothing = False Then dt740_039.InitVars()
	End Sub

	''' <summary>
	''' Layout for a new instance. Because EnforceConstraints is True, the unique key defined in the
	''' table's InitClass is checked on every row add and every key change.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_039"
		Me.EnforceConstraints = True

		dt740_039 = New _740_039DataTable
        MyBase.Tables.Add(dt740_039)
	End Sub
	''' <summary>
	''' Returning False for Tables and Relations keeps the DataSet from persisting these collections
	''' as properties; this class's constructors rebuild the table instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly, since a base type does
	''' not match. For example, GetType(_740_039DataTable) returns the table, but
	''' GetType(DataTableBase) returns Nothing because the table's runtime type is the derived
	''' class. Nothing is also returned for an empty collection.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As Data.DataTable
        For Each tb In MyBase.Tables
            If Object.Equals(tb.GetType, objtype) = True Then
                Return tb
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Properties "
	''' <summary>
	''' Typed access to the table, only as current as the last InitClass or InitVars call.
	''' </summary>
	Public ReadOnly Property _740_039() As _740_039DataTable
		Get
			Return dt740_039
		End Get
	End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' Clona la corrente e restituisce la copia
    ''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		Dim oDs As ds740_039
		oDs = CType(MyBase.Clone, ds740_039)
		' MyBase.Clone copies structure but no rows. The cached field is looked up again by name
		' so that the copy's property returns the table the copy actually holds.
		oDs.InitVars()
		Return oDs
	End Function
#End Region

#Region " Tabella _740_039DataTable "
    ''' <summary>
    ''' Classe DataTable _740_039DataTable
    ''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_039DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		''' <summary>
		''' Column fields are cached so row properties can index cells by DataColumn instead of by
		''' name. InitClass creates them, and InitVars finds them again after cloning or
		''' deserialization.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcC17BenefitBase As DataColumn
		Private dcC17FiglFiscCarico As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region " Costruzione e Inizializzazione "
        ''' <summary>
        ''' Builds the full column set and key through InitClass, then sets the base-class
        ''' properties. The constructor below sets the same five values, so the two must be kept in
        ''' step.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_039")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the source table's name is taken,
        ''' with no columns or constraints, so the columns must be added afterwards (ds740_039 does
        ''' this through Merge) before InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a missing name. A column absent from the table
        ''' therefore leaves its field Nothing, and the matching row property fails when it asks for
        ''' the column's name.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcC17BenefitBase = MyBase.Columns("C17BenefitBase")
            dcC17FiglFiscCarico = MyBase.Columns("C17FiglFiscCarico")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of the columns here is the order of cells in every row. String columns carry
        ''' MaxLength, so a longer value written into a cell raises an ArgumentException; for
        ''' example, a seven-character value in DatVar exceeds its limit of 6.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' To ADO.NET the PK extended property is only metadata. The key that ADO.NET enforces
            ' is the constraint at the end of this method, which adds Sys_NumArc and Sys_Identity
            ' to these three columns.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' The two Int64 columns have no length limit and no declared default, so a new row
            ' starts with DBNull in them.
            dcC17BenefitBase = New System.Data.DataColumn("C17BenefitBase", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC17BenefitBase)

            dcC17FiglFiscCarico = New System.Data.DataColumn("C17FiglFiscCarico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC17FiglFiscCarico)

            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment runs from 1 in steps of 1, so the first new row gets 1 and the next
            ' gets 2. This keeps the five-part key distinct even when the other four parts repeat.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Required but without a default: Sys_NumDic must be set before Rows.Add, or ADO.NET
            ' rejects the row for a null value. It is not part of the key.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing isPrimaryKey True makes these five columns the table's PrimaryKey, which
            ' also forbids DBNull in each of them and is what Rows.Find in FindByKey searches.
            ' With EnforceConstraints on, adding a row, or changing a key cell so that all five
            ' values equal another row's, raises a ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_039", New System.Data.DataColumn() {dcChiavePadreDic, _
                        dcChiavePadreCustom, dcChiaveCustom, _
                        dcSys_NumArc, _
                        dcSys_Identity}, True))


        End Sub

#End Region

#Region " Proprieta' Colonne della Tabella "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property C17BenefitBaseColumn() As DataColumn
            Get
                Return dcC17BenefitBase
            End Get
        End Property

        Public ReadOnly Property C17FiglFiscCaricoColumn() As DataColumn
            Get
                Return dcC17FiglFiscCarico
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access in Rows order, where an index outside 0 to Count-1 throws. The cast
        ''' holds because NewRowFromBuilder builds this table's rows as _740_039Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_039Row
            Get
                Return CType(MyBase.Rows(index), _740_039Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints but no rows. The fields are rebound so that
        ''' the copy's column properties return the columns the copy actually holds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim oDt As _740_039DataTable
            oDt = CType(MyBase.Clone, _740_039DataTable)
            oDt.InitVars()
            Return oDt
        End Function

        ' Add new row (017)
        Public Function New_740_039Row() As _740_039Row
            ' NewRow goes through NewRowFromBuilder, so the result is a _740_039Row. It stays
            ' detached, outside Rows and Count, until it is passed to Add_740_039Row.
            Return CType(MyBase.NewRow, _740_039Row)
        End Function


        ' Remove row (017)
        Public Sub Remove_740_039Row(ByVal row As _740_039Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
            ' deletion for it remains in the table's change tracking.
            MyBase.Rows.Remove(row)
        End Sub

        ' Add new row (017)
        Public Sub Add_740_039Row(ByVal row As _740_039Row)
            ' Adding checks the five-part key and the DBNull rule on the key columns and
            ' Sys_NumDic. A failed check throws and the row is not added.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Shadows the base enumerator and yields rows in Rows order as Object, so callers cast
        ''' each item to _740_039Row.
        ''' </summary>
        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes every row the table creates a _740_039Row, which
        ''' Item and the typed row properties rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_039Row(builder)
        End Function

        ''' <summary>
        ''' Reports to ADO.NET the row class that NewRowFromBuilder builds, so the two must name the
        ''' same type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_039Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find needs the
        ''' PrimaryKey set in InitClass and gives Nothing when no row matches, so the cast then also
        ''' yields Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_039Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_039Row)
        End Function
    End Class
#End Region

#Region " Riga della tabella 740_039 "
    ''' <summary>
    ''' Rappresenta la singola riga della tabella 740_039 tipizzata .
    ''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_039Row
		Inherits DataRowBase
		''' <summary>
		''' The owning table is cached at construction so that each property reaches its DataColumn
		''' directly.
		''' </summary>
		Private dt740_039 As _740_039DataTable

#Region " Costruzione e Inizializzazione "
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose NewRowFromBuilder built this row, so the cast to
            ' _740_039DataTable matches.
            dt740_039 = CType(Me.Table, _740_039DataTable)
        End Sub
#End Region

#Region " Proprieta' della riga con colonna corrispondente "
        ''' <summary>
        ''' Every column property below follows this same read and write pattern, so a change to the
        ''' pattern belongs in all of them.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' After reading, obj is assigned back to the column only if it no longer matches
                ' the cell, so a plain read is not a column assignment and raises no events. The
                ' setters follow the same read, change, write-back sequence, but always write.
                Dim obj As Object = Me.Item(dt740_039.FLAGColumn)
                ' The base helper receives the raw cell together with the column's name, and it
                ' decides the returned string, including for a DBNull cell.
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.FLAGColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.FLAGColumn), obj) Then Me.Item(dt740_039.FLAGColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.FLAGColumn)
                MyBase.SetField(obj, value, dt740_039.FLAGColumn.ColumnName)
                ' The write always goes through the cell indexer, so a string over FLAG's limit of
                ' 1 that reaches the cell raises an ArgumentException, and an attached row is
                ' marked as changed.
                Me.Item(dt740_039.FLAGColumn) = obj
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.DatVarColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.DatVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.DatVarColumn), obj) Then Me.Item(dt740_039.DatVarColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.DatVarColumn)
                MyBase.SetField(obj, value, dt740_039.DatVarColumn.ColumnName)
                ' The DatVar cell holds at most 6 characters, and a longer value reaching it is
                ' rejected.
                Me.Item(dt740_039.DatVarColumn) = obj
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.OraVarColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.OraVarColumn), obj) Then Me.Item(dt740_039.OraVarColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.OraVarColumn)
                MyBase.SetField(obj, value, dt740_039.OraVarColumn.ColumnName)
                ' The OraVar cell holds at most 4 characters.
                Me.Item(dt740_039.OraVarColumn) = obj
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.FlagEditColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.FlagEditColumn), obj) Then Me.Item(dt740_039.FlagEditColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.FlagEditColumn)
                MyBase.SetField(obj, value, dt740_039.FlagEditColumn.ColumnName)
                Me.Item(dt740_039.FlagEditColumn) = obj
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.ChiavePadreDicColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.ChiavePadreDicColumn), obj) Then Me.Item(dt740_039.ChiavePadreDicColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.ChiavePadreDicColumn)
                MyBase.SetField(obj, value, dt740_039.ChiavePadreDicColumn.ColumnName)
                ' ChiavePadreDic is part of the key, so on an attached row this write re-checks
                ' uniqueness of all five key values, and DBNull is refused.
                Me.Item(dt740_039.ChiavePadreDicColumn) = obj
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.ChiavePadreCustomColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.ChiavePadreCustomColumn), obj) Then Me.Item(dt740_039.ChiavePadreCustomColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.ChiavePadreCustomColumn)
                MyBase.SetField(obj, value, dt740_039.ChiavePadreCustomColumn.ColumnName)
                ' ChiavePadreCustom is a key part limited to 3 characters, so the same uniqueness
                ' and DBNull checks apply on an attached row.
                Me.Item(dt740_039.ChiavePadreCustomColumn) = obj
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.ChiaveCustomColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.ChiaveCustomColumn), obj) Then Me.Item(dt740_039.ChiaveCustomColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.ChiaveCustomColumn)
                MyBase.SetField(obj, value, dt740_039.ChiaveCustomColumn.ColumnName)
                ' ChiaveCustom is a key part limited to 3 characters, so changing it can raise a
                ' ConstraintException if the new five-value key already exists.
                Me.Item(dt740_039.ChiaveCustomColumn) = obj
            End Set
        End Property

        Public Property C17BenefitBase() As System.Int64
            Get
                Dim obj As Object = Me.Item(dt740_039.C17BenefitBaseColumn)
                ' Passes False as the third argument of GetFieldLong. The overload below lets the
                ' caller choose that value, and both forms read the same cell.
                Dim result As System.Int64 = MyBase.GetFieldLong(obj, dt740_039.C17BenefitBaseColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_039.C17BenefitBaseColumn), obj) Then Me.Item(dt740_039.C17BenefitBaseColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.Int64)
                Dim obj As Object = Me.Item(dt740_039.C17BenefitBaseColumn)
                MyBase.SetField(obj, value, dt740_039.C17BenefitBaseColumn.ColumnName)
                Me.Item(dt740_039.C17BenefitBaseColumn) = obj
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that matches the getter above except that bolNegative replaces False.
        ''' Only the parameterless form can be assigned.
        ''' </summary>
        Public ReadOnly Property C17BenefitBase(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim obj As Object = Me.Item(dt740_039.C17BenefitBaseColumn)
                Dim result As System.Int64 = MyBase.GetFieldLong(obj, dt740_039.C17BenefitBaseColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_039.C17BenefitBaseColumn), obj) Then Me.Item(dt740_039.C17BenefitBaseColumn) = obj
                Return result
            End Get
        End Property

        Public Property C17FiglFiscCarico() As System.Int64
            Get
                Dim obj As Object = Me.Item(dt740_039.C17FiglFiscCaricoColumn)
                ' Same call shape as C17BenefitBase, with False as the third argument, and the
                ' overload below lets the caller choose it.
                Dim result As System.Int64 = MyBase.GetFieldLong(obj, dt740_039.C17FiglFiscCaricoColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dt740_039.C17FiglFiscCaricoColumn), obj) Then Me.Item(dt740_039.C17FiglFiscCaricoColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.Int64)
                Dim obj As Object = Me.Item(dt740_039.C17FiglFiscCaricoColumn)
                MyBase.SetField(obj, value, dt740_039.C17FiglFiscCaricoColumn.ColumnName)
                Me.Item(dt740_039.C17FiglFiscCaricoColumn) = obj
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes bolNegative to GetFieldLong instead of False and leaves
        ''' the cell unchanged unless obj differs from it.
        ''' </summary>
        Public ReadOnly Property C17FiglFiscCarico(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim obj As Object = Me.Item(dt740_039.C17FiglFiscCaricoColumn)
                Dim result As System.Int64 = MyBase.GetFieldLong(obj, dt740_039.C17FiglFiscCaricoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dt740_039.C17FiglFiscCaricoColumn), obj) Then Me.Item(dt740_039.C17FiglFiscCaricoColumn) = obj
                Return result
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Dim obj As Object = Me.Item(dt740_039.Sys_NumArcColumn)
                Dim result As System.String = MyBase.GetFieldString(obj, dt740_039.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.Sys_NumArcColumn), obj) Then Me.Item(dt740_039.Sys_NumArcColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.String)
                Dim obj As Object = Me.Item(dt740_039.Sys_NumArcColumn)
                MyBase.SetField(obj, value, dt740_039.Sys_NumArcColumn.ColumnName)
                ' Sys_NumArc is a key part limited to 3 characters, so changing it re-checks the
                ' five-part key on an attached row.
                Me.Item(dt740_039.Sys_NumArcColumn) = obj
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Dim obj As Object = Me.Item(dt740_039.Sys_IdentityColumn)
                ' GetFieldInt takes no third argument, unlike GetFieldLong.
                Dim result As System.Int32 = MyBase.GetFieldInt(obj, dt740_039.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.Sys_IdentityColumn), obj) Then Me.Item(dt740_039.Sys_IdentityColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.Int32)
                Dim obj As Object = Me.Item(dt740_039.Sys_IdentityColumn)
                MyBase.SetField(obj, value, dt740_039.Sys_IdentityColumn.ColumnName)
                ' Setting Sys_Identity replaces the auto-increment value. The new value must keep
                ' the five-part key unique, or an attached row raises a ConstraintException.
                Me.Item(dt740_039.Sys_IdentityColumn) = obj
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Dim obj As Object = Me.Item(dt740_039.Sys_NumDicColumn)
                Dim result As System.Int32 = MyBase.GetFieldInt(obj, dt740_039.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dt740_039.Sys_NumDicColumn), obj) Then Me.Item(dt740_039.Sys_NumDicColumn) = obj
                Return result
            End Get
            Set(ByVal value As System.Int32)
                Dim obj As Object = Me.Item(dt740_039.Sys_NumDicColumn)
                MyBase.SetField(obj, value, dt740_039.Sys_NumDicColumn.ColumnName)
                ' Sys_NumDic disallows DBNull, so if SetField leaves DBNull in obj, ADO.NET
                ' refuses this write.
                Me.Item(dt740_039.Sys_NumDicColumn) = obj
            End Set
        End Property


#End Region


	End Class
#End Region


End Class

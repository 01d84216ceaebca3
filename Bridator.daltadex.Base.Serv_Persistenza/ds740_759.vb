' Defines a typed DataSet holding one table, "740_759", with sixteen columns and a five-column
' primary key, plus the typed table and row classes for it. The set either builds the table in
' code through InitClass or, on deserialization, rebuilds it from a stored XmlSchema string and
' merges that schema in. Either way, InitVars must then bind the cached table and column fields to
' the live objects. The table class declares the columns, the key constraint and its base-class
' settings, and the row class reads and writes each field by column name through the DataRowBase
' helpers. Clone on the set and on the table both rerun InitVars so the cached fields point at the
' copy.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works together with the protected (SerializationInfo, StreamingContext) constructor
''' so binary serialization can round-trip the set; DebuggerStepThrough makes the debugger step over
''' all of this class's code.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_759
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the "740_759" table; it is Nothing until InitClass or InitVars
    ''' runs and must be rebound whenever the Tables collection is rebuilt, as after deserialization
    ''' or Clone.
    ''' </summary>
    Private dt740_759 As _740_759DataTable

    ''' <summary>
    ''' Builds the schema entirely from code, so the returned set already holds an empty, fully
    ''' typed table.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema comes from the "XmlSchema" entry, and the rows are loaded
    ''' afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' When no schema string was stored, the table is built from code exactly as the
        ' parameterless constructor does.
        If Not (strSchema Is Nothing) Then
            Dim ds As New Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            Dim dt As Data.DataTable

            ' The typed table is added empty before the merge, so Merge fills this instance with
            ' the schema's columns instead of adding a plain DataTable with the same name; the
            ' table-copy constructor takes only the name, not the columns.
            dt = ds.Tables("740_759")
            If Not (dt Is Nothing) Then
                Me.Tables.Add(New _740_759DataTable(dt))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column, constraint and any extra table from the
            ' read schema into this set.
            MyBase.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Runs only after the merge, because the typed table has no columns until then.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the schema just built, so it has to come after the
        ' schema steps.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' If no table named "740_759" exists, the field stays Nothing and the table's own InitVars is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_759 = CType(Me.Tables("740_759"), _740_759DataTable)

        If dt740_759 IsNot Nothing Then
            dt740_759.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is True, so the five-column unique key is checked on every row add or key
    ''' change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_759"
        Me.EnforceConstraints = True

        dt740_759 = New _740_759DataTable()
        Me.Tables.Add(dt740_759)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of designer serialization,
    ''' since the table is recreated by code or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type only, so a table of a derived type is not returned; with no
    ''' match the result is Nothing. The cast throws if the matched table does not inherit
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each t As Data.DataTable In Me.Tables
            If Object.Equals(t.GetType(), objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Can return Nothing when a deserialized schema had no "740_759" table.
    ''' </summary>
    Public ReadOnly Property _740_759() As _740_759DataTable
        Get
            Return dt740_759
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a new set of the same type with the copied schema; InitVars then
    ''' points the cached field at the clone's own table rather than this one's.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        Dim obj As ds740_759 = CType(MyBase.Clone, ds740_759)

        obj.InitVars()
        Return obj
    End Function

    ''' <summary>
    ''' Columns are defined in InitClass on the parameterless path or arrive through the schema
    ''' merge on the table-copy path; in the second case only InitVars binds the column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_759DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Cached column references returned by the *Column properties and used by every row
        ''' accessor to look up the column name.
        ''' </summary>
        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadreDic As Data.DataColumn
        Private dcChiavePadreCustom As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcChiaveMov As Data.DataColumn
        Private dcCheckRigo As Data.DataColumn
        Private dcDescrizione As Data.DataColumn
        Private dcImporto As Data.DataColumn
        Private dcProvenienza As Data.DataColumn
        Private dcConto As Data.DataColumn
        Private dcSys_NumArc As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_NumDic As Data.DataColumn

        ''' <summary>
        ''' Both constructors assign the same base-class settings, but only this one builds the
        ''' columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_759")

            Me.InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table; the columns must be added later, as the set's
        ''' deserialization merge does, before InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds each field by name. A column missing from the schema leaves its field Nothing,
        ''' and the matching row property would then throw NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")

            dcDatVar = MyBase.Columns("DatVar")

            dcOraVar = MyBase.Columns("OraVar")

            dcFlagEdit = MyBase.Columns("FlagEdit")

            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")

            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")

            dcChiaveCustom = MyBase.Columns("ChiaveCustom")

            dcChiaveMov = MyBase.Columns("ChiaveMov")

            dcCheckRigo = MyBase.Columns("CheckRigo")

            dcDescrizione = MyBase.Columns("Descrizione")

            dcImporto = MyBase.Columns("Importo")

            dcProvenienza = MyBase.Columns("Provenienza")

            dcConto = MyBase.Columns("Conto")

            dcSys_NumArc = MyBase.Columns("Sys_NumArc")

            dcSys_Identity = MyBase.Columns("Sys_Identity")

            dcSys_NumDic = MyBase.Columns("Sys_NumDic")


        End Sub

        ''' <summary>
        ''' Each MaxLength is enforced by the DataColumn, so assigning a longer string throws; for
        ''' example, a 96-character Descrizione is rejected, while 95 characters are accepted.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on these four key columns only; Sys_NumArc is part
            ' of the unique key below without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCheckRigo = New Data.DataColumn("CheckRigo", GetType(System.String), Nothing, Data.MappingType.Element)
            dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(dcCheckRigo)

            dcDescrizione = New Data.DataColumn("Descrizione", GetType(System.String), Nothing, Data.MappingType.Element)
            dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(dcDescrizione)

            ' Importo is the only decimal column and has no length limit.
            dcImporto = New Data.DataColumn("Importo", GetType(System.Decimal), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcProvenienza = New Data.DataColumn("Provenienza", GetType(System.String), Nothing, Data.MappingType.Element)
            dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(dcProvenienza)

            dcConto = New Data.DataColumn("Conto", GetType(System.String), Nothing, Data.MappingType.Element)
            dcConto.MaxLength = 10
            MyBase.Columns.Add(dcConto)

            dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment numbers new rows 1, 2, 3 and onward within each table instance,
            ' starting when NewRow is called.
            dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' There is no default value and nulls are refused, so a row added without Sys_NumDic
            ' being set throws NoNullAllowedException.
            dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim dc As Data.DataColumn()
            ' ReDim with an upper bound of 4 gives five slots, one per key column.
            ReDim dc(4)
            Dim uq_Constraint As Data.UniqueConstraint

            dc(0) = dcChiavePadreDic
            dc(1) = dcChiavePadreCustom
            dc(2) = dcChiaveCustom
            dc(3) = dcChiaveMov
            dc(4) = dcSys_NumArc

            ' Passing True makes this the table's primary key, which also makes the five columns
            ' non-nullable. Rows.Find in FindByKey depends on it, and the column order here fixes
            ' the order of FindByKey's arguments.
            uq_Constraint = New Data.UniqueConstraint("Uqc740_759", dc, True)
            MyBase.Constraints.Add(uq_Constraint)

        End Sub

        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CheckRigoColumn() As Data.DataColumn
            Get
                Return dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As Data.DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As Data.DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As Data.DataColumn
            Get
                Return dcConto
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws IndexOutOfRangeException for an index outside 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Int32) As _740_759Row
            Get
                Return CType(Rows(index), _740_759Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the set's Clone, so the clone's column fields refer to its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            Dim obj As _740_759DataTable = CType(MyBase.Clone, _740_759DataTable)
            obj.InitVars()
            Return obj
        End Function


        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds; the row is detached until
        ''' Add_740_759Row is called.
        ''' </summary>
        Public Function New_740_759Row() As _740_759Row
            Return CType(NewRow, _740_759Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted.
        ''' </summary>
        Public Sub Remove_740_759Row(ByVal row As _740_759Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_759Row(ByVal row As _740_759Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the untyped Rows collection; each item is a _740_759Row and needs a cast.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes every row created by this table, including those filled by Merge or loads, a
        ''' _740_759Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _740_759Row(builder)
        End Function


        ''' <summary>
        ''' Tells DataTable which row type to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_759Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' ChiaveMov, Sys_NumArc. The result is Nothing when no row has all five values.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_759Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_759Row)
        End Function
    End Class

    ''' <summary>
    ''' Each property reads or writes its field by the column name taken from the owning table's
    ''' cached column field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_759Row
        Inherits DataRowBase

        Private dt740_759 As _740_759DataTable

        ''' <summary>
        ''' Caches the owning table so the accessors can reach its column fields without casting on
        ''' each call.
        ''' </summary>
        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)

            dt740_759 = CType(Me.Table, _740_759DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(dt740_759.FLAGColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(dt740_759.DatVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(dt740_759.OraVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(dt740_759.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ChiaveMovColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ChiaveMovColumn.ColumnName)

            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Return MyBase.GetFieldString(dt740_759.CheckRigoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.CheckRigoColumn.ColumnName)

            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Return MyBase.GetFieldString(dt740_759.DescrizioneColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.DescrizioneColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' The plain getter is the same as Importo(False).
        ''' </summary>
        Public Property Importo() As Decimal
            Get
                Return MyBase.GetFieldDec(dt740_759.ImportoColumn.ColumnName, False)

            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(value, dt740_759.ImportoColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative straight through to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(dt740_759.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Provenienza() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ProvenienzaColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ProvenienzaColumn.ColumnName)

            End Set
        End Property

        Public Property Conto() As String
            Get
                Return MyBase.GetFieldString(dt740_759.ContoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.ContoColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(dt740_759.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(value, dt740_759.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Writing a value overrides the auto-increment number, and the table keeps generating
        ''' numbers from its own counter.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(dt740_759.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(value, dt740_759.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column refuses nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(dt740_759.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(value, dt740_759.Sys_NumDicColumn.ColumnName)

            End Set
        End Property

    End Class

End Class

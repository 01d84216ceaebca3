' Defines a DataSet holding one table named "740_360", with its own table and row classes. A new
' instance builds the table and its columns in code through InitClass. A deserialized instance
' instead rebuilds them from the "XmlSchema" entry and then calls InitVars to bind the cached
' column fields to the columns that exist. Row properties read and write through those cached
' fields, so they must be bound before any row is used. A five-column unique constraint serves as
' the primary key and is what FindByKey searches.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_360
Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables; the dataset and table InitVars methods refresh it
    ''' whenever the table object may have been replaced.
    ''' </summary>
    Private dt740_360 As _740_360DataTable

#Region " Costruttore "

    ''' <summary>
    ''' Used for fresh instances: the table and its columns come from InitClass, not from any
    ''' schema.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the table is recreated from the serialized schema rather than from
    ''' InitClass, and the rows come from GetSerializationData at the end.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When the stream carries no schema, the table is built from code exactly as for a new
        ' instance.
        If Not (schema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The table copy constructor takes only the table name and adds no columns, so the
            ' columns appear through the Merge below.
            If Not (ds.Tables("740_360") Is Nothing) Then
                Me.Tables.Add(New _740_360DataTable(ds.Tables("740_360")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add every column and constraint found in the
            ' schema to the tables of this instance.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge, because only then do the columns exist for the cached fields
            ' to bind to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both branches, so the table already exists when the serialized data is loaded
        ' into it.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' If no table named "740_360" exists, the cast gives Nothing and the table-level binding is
    ''' skipped, leaving the typed accessors unbound.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_360 = CType(Me.Tables("740_360"), _740_360DataTable)
        If Not Me.dt740_360 Is Nothing Then Me.dt740_360.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_360"
        ' With constraints enforced, the unique key and the MaxLength limits set in the table
        ' InitClass are checked as rows are added or edited.
        Me.EnforceConstraints = True
        Me.dt740_360 = New _740_360DataTable()
        Me.Tables.Add(Me.dt740_360)
    End Sub

    ''' <summary>
    ''' Both overrides report the Tables and Relations properties as not needing serialization,
    ''' since the constructors rebuild them from code or from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Matches on the exact runtime type, so a table of a derived class does not match a base type
    ''' argument; returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each t As DataTable In Me.Tables
            If Object.Equals(t.GetType(), objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next t
        Return Nothing
    End Function

#Region " 740_360 "

    Public ReadOnly Property [_740_360]() As _740_360DataTable
        Get
            Return Me.dt740_360
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base clone copies the schema into a new instance, so InitVars then points the cached
    ''' field at the clone's own table and not at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_360 = CType(MyBase.Clone, ds740_360)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Table class with typed column accessors, typed row creation and key lookup; enumerating it
    ''' yields the rows of its Rows collection.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_360DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Colonne "

        ''' <summary>
        ''' Column fields filled by InitClass for a new table or by InitVars after columns arrive by
        ''' merge or clone; they stay Nothing until one of the two has run.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_T As DataColumn
        Private dcT2CostoRid As DataColumn
        Private dcT2CostoAff As DataColumn
        Private dcT2c3 As DataColumn
        Private dcT2c4 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region " Costruttore "

        ''' <summary>
        ''' Sets the table name and builds the columns, then sets the base-class fields that the
        ''' other table constructor also sets.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_360")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Creates no columns: InitVars must run once the columns have been merged in, or every
        ''' column field stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks columns up by name, so a missing column leaves its field Nothing instead of
        ''' raising an error here.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_T = MyBase.Columns("Calc_T")
            Me.dcT2CostoRid = MyBase.Columns("T2CostoRid")
            Me.dcT2CostoAff = MyBase.Columns("T2CostoAff")
            Me.dcT2c3 = MyBase.Columns("T2c3")
            Me.dcT2c4 = MyBase.Columns("T2c4")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength; assigning a longer value raises an
            ' ArgumentException. For example, a two-character FLAG is rejected.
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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the column for code that reads ExtendedProperties;
            ' the key actually enforced is the unique constraint created below.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 column, matching the Short type of the row property Calc_T.
            Me.dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_T)
            Me.dcT2CostoRid = New DataColumn("T2CostoRid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcT2CostoRid.MaxLength = 1
            MyBase.Columns.Add(Me.dcT2CostoRid)
            Me.dcT2CostoAff = New DataColumn("T2CostoAff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcT2CostoAff.MaxLength = 1
            MyBase.Columns.Add(Me.dcT2CostoAff)
            ' Int64 column; the row accessor has a plain form and a form that takes a bolNegative
            ' flag.
            Me.dcT2c3 = New DataColumn("T2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2c3)
            Me.dcT2c4 = New DataColumn("T2c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT2c4)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-incremented from seed 1 with step 1, so rows added to one table get 1, 2, 3 and
            ' so on unless a value is set explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not nullable and without a default, so a row added without Sys_NumDic set is
            ' rejected by Rows.Add.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this constraint the primary key, which makes all five columns
            ' non-nullable and is what lets Rows.Find in FindByKey work.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_360", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#End Region

#Region " Proprietà "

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
        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return Me.dcCalc_T
            End Get
        End Property
        Public ReadOnly Property T2CostoRidColumn() As DataColumn
            Get
                Return Me.dcT2CostoRid
            End Get
        End Property
        Public ReadOnly Property T2CostoAffColumn() As DataColumn
            Get
                Return Me.dcT2CostoAff
            End Get
        End Property
        Public ReadOnly Property T2c3Column() As DataColumn
            Get
                Return Me.dcT2c3
            End Get
        End Property
        Public ReadOnly Property T2c4Column() As DataColumn
            Get
                Return Me.dcT2c4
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Cast is valid because NewRowFromBuilder makes every row of this table a _740_360Row; an
        ''' index out of range raises an exception.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_360Row
            Get
                Return CType(Me.Rows(index), _740_360Row)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' The base clone produces a table of this class, and InitVars then binds the clone's
        ''' column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_360DataTable = CType(MyBase.Clone, _740_360DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and takes its defaults, such as the next Sys_Identity value; it
        ''' enters the table only through Add_740_360Row.
        ''' </summary>
        Public Function New_740_360Row() As _740_360Row
            Return CType(Me.NewRow, _740_360Row)
        End Function

        Public Sub Remove_740_360Row(ByVal row As _740_360Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Checks the unique key and the non-null rules at this call, so key columns and Sys_NumDic
        ''' must be set first.
        ''' </summary>
        Public Sub Add_740_360Row(ByVal row As _740_360Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Used by NewRow and by row loading, so every row created by this table is a _740_360Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_360Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_360Row)
        End Function

        ''' <summary>
        ''' The argument order must match the constraint column order; returns Nothing when no row
        ''' has that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_360Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_360Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Public Class _740_360Row
    Inherits DataRowBase

#Region " Costruttore "

        ''' <summary>
        ''' Owning table, cached once so each property reaches its column through the table
        ''' accessors.
        ''' </summary>
        Private dt740_360 As _740_360DataTable

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder, so the cast of Me.Table to the
        ''' typed table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_360 = CType(Me.Table, _740_360DataTable)
        End Sub

#End Region

        Public Property FLAG() As String
            Get
                ' Each getter goes through the base field helper for its type and each setter
                ' through SetField, passing the column held by the owning table.
                Return MyBase.GetFieldString(Me.dt740_360.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.FLAGColumn, Value)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.DatVarColumn, Value)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.OraVarColumn, Value)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.FlagEditColumn, Value)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.ChiavePadreDicColumn, Value)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.ChiavePadreCustomColumn, Value)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.ChiaveCustomColumn, Value)
            End Set
        End Property
        Public Property Calc_T() As Short
            Get
                Return MyBase.GetFieldShort(Me.dt740_360.Calc_TColumn)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.dt740_360.Calc_TColumn, Value)
            End Set
        End Property
        Public Property T2CostoRid() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.T2CostoRidColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.T2CostoRidColumn, Value)
            End Set
        End Property
        Public Property T2CostoAff() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.T2CostoAffColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.T2CostoAffColumn, Value)
            End Set
        End Property
        Public Property T2c3() As Int64
            Get
                ' The plain getter passes False as the flag; the overload below passes the
                ' caller's value to GetFieldlong.
                Return MyBase.GetFieldlong(Me.dt740_360.T2c3Column, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.dt740_360.T2c3Column, Value)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes bolNegative to GetFieldlong; writes go through the plain
        ''' T2c3 property.
        ''' </summary>
        Public ReadOnly Property T2c3(bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(Me.dt740_360.T2c3Column, bolNegative)
            End Get

        End Property
        Public Property T2c4() As Int64
            Get
                Return MyBase.GetFieldlong(Me.dt740_360.T2c4Column, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.dt740_360.T2c4Column, Value)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the T2c3 overload: the plain T2c4 getter always passes False, and this
        ''' one passes the caller's flag.
        ''' </summary>
        Public ReadOnly Property T2c4(bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(Me.dt740_360.T2c4Column, bolNegative)
            End Get

        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_360.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_360.Sys_NumArcColumn, Value)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                ' Sys_Identity is also the fifth key part in FindByKey.
                Return MyBase.GetFieldInt(Me.dt740_360.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Int32)
                ' An explicit value overrides the auto-increment, but the five-column key must
                ' stay unique.
                MyBase.SetField(Me.dt740_360.Sys_IdentityColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' Must be set on every row before it is added, since the column has no default and rejects
        ''' nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me.dt740_360.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me.dt740_360.Sys_NumDicColumn, Value)
            End Set
        End Property


    End Class

End Class

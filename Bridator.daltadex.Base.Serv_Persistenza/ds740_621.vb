' Defines a serializable typed DataSet that holds one table named "740_621", together with its
' typed table and typed row classes. The dataset builds the table from scratch in InitClass, or,
' when deserialized, first from a schema string and then from the serialized data. In either case
' the cached table and column fields must end up pointing at the live objects, which InitClass or
' InitVars takes care of. The table declares sixteen columns, a five-column primary key and an
' auto-incrementing identity. The row class reads and writes each column through the base row
' helpers, passing the column name along, and Clone overrides at both levels rebind the cached
' fields after the framework copies the schema.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_621
    Inherits DataSetBase

#Region " Variables "
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it for new instances, InitVars
    ''' sets it after deserialization or cloning, and the _740_621 property returns it.
    ''' </summary>
    Private dt740_621 As _740_621DataTable
#End Region

#Region " Costructors, Deserialization, Initialization "
    ' public constructor
    Public Sub New()
        ' Sets the name, the constraint mode and the one typed table; no schema is read on this
        ' path.
        Me.InitClass()
    End Sub

    ' deserialize dataset
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Deserialization restores the schema first. When the "XmlSchema" entry is present, it is
        ' parsed into a temporary DataSet whose definitions are then copied into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created with only the table's name, because the table-copy
            ' constructor does not run InitClass. Its columns arrive through the Merge below.
            If Not (ds.Tables("740_621") Is Nothing) Then
                Tables.Add(New _740_621DataTable(ds.Tables("740_621")))
            End If

            ' Name and constraint mode come from the parsed schema, so the deserialized instance
            ' matches the serialized one rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings the schema table's columns and constraints
            ' into the empty typed table of the same name. InitVars must follow so the cached
            ' fields bind to those merged columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' With no schema entry, the dataset falls back to the same layout a new instance gets.
            Me.InitClass()
        End If

        ' Row data is read only after the schema and the typed table are in place, so the values
        ' land in the typed columns.
        Me.GetSerializationData(info, context)
    End Sub


    ' initialize the dataset
    Friend Sub InitVars()
        ' The lookup by name yields Nothing when no table "740_621" exists. The guard then skips
        ' the column binding and leaves dt740_621 as Nothing.
        Me.dt740_621 = CType(Me.Tables("740_621"), _740_621DataTable)
        If Not (Me.dt740_621 Is Nothing) Then
            Me.dt740_621.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds740_621"
        ' Constraints are checked from the start, so the table's primary key is enforced as rows
        ' are added.
        Me.EnforceConstraints = True

        Me.dt740_621 = New _740_621DataTable()
        Tables.Add(Me.dt740_621)
    End Sub
#End Region

#Region "Shared Methods"
    ''' <summary>
    ''' Returning False tells the framework not to persist the Tables and Relations properties;
    ''' construction recreates the table from InitClass or from the schema string.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

    ''' <summary>
    ''' Matches on the exact runtime type, so a table of a derived type does not match objtype. The
    ''' first match is returned, or Nothing when none matches. The match is cast to DataTableBase,
    ''' so objtype is expected to derive from it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_621() As _740_621DataTable
        Get
            Return Me.dt740_621
        End Get
    End Property

    ''' <summary>
    ''' InitVars rebinds dt740_621 to the table the clone actually holds. This way _740_621 on the
    ''' clone returns that table and not a reference set up before the copy.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_621 = CType(MyBase.Clone(), ds740_621)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table for "740_621". It keeps a cached DataColumn per column so rows and callers reach
    ''' columns without name lookups, and it makes the framework create _740_621Row instances.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _740_621DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Variables "
        ''' <summary>
        ''' InitClass sets these fields when it builds the columns itself. InitVars sets them when
        ''' the columns come from a merge or a clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcC4_TipoLim As DataColumn
        Private dcC4_TassOrd As DataColumn
        Private dcC4_ImpSost As DataColumn
        Private dcC4_RitImpSos As DataColumn
        Private dcC4_Benefit As DataColumn
        Private dcC4_BenefitTassOrd As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region " Costructors, Initialization "
        Friend Sub New()
            MyBase.New("740_621")
            Me.InitClass()

            ' Both constructors assign the same base settings, so a table built from scratch and
            ' one built during deserialization carry identical NomeDatabase, YearForDbUnico,
            ' Schema, OrdineAggiornamento and ProgramNs values.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the given table's name; columns are not copied here. They must be added
        ''' afterwards, and only then can InitVars bind the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ' initialize the datatable
        Friend Sub InitVars()
            ' A lookup by name returns Nothing for a column the table lacks, which leaves that
            ' field Nothing. These names must stay identical to those used in InitClass.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcC4_TipoLim = MyBase.Columns("C4_TipoLim")
            Me.dcC4_TassOrd = MyBase.Columns("C4_TassOrd")
            Me.dcC4_ImpSost = MyBase.Columns("C4_ImpSost")
            Me.dcC4_RitImpSos = MyBase.Columns("C4_RitImpSos")
            Me.dcC4_Benefit = MyBase.Columns("C4_Benefit")
            Me.dcC4_BenefitTassOrd = MyBase.Columns("C4_BenefitTassOrd")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ' initialize the class
        Private Sub InitClass()
            ' String columns get MaxLength limits, and storing a longer string makes the DataTable
            ' throw ArgumentException. For example, FLAG accepts one character, so "AB" is
            ' rejected.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The three key columns carry a "PK" extended property, which only tags them for code
            ' that reads ExtendedProperties. The actual key is the constraint at the end of
            ' InitClass.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Numeric columns have no default value, so they hold DBNull in a new row until they
            ' are assigned.
            Me.dcC4_TipoLim = New DataColumn("C4_TipoLim", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_TipoLim)
            Me.dcC4_TassOrd = New DataColumn("C4_TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_TassOrd)
            Me.dcC4_ImpSost = New DataColumn("C4_ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_ImpSost)
            Me.dcC4_RitImpSos = New DataColumn("C4_RitImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_RitImpSos)
            Me.dcC4_Benefit = New DataColumn("C4_Benefit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_Benefit)
            Me.dcC4_BenefitTassOrd = New DataColumn("C4_BenefitTassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcC4_BenefitTassOrd)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' This column is excluded from null values so that every row always carries its
            ' identity number.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Numbers start at 1 and rise by 1 for each new row this table creates: the first
            ' three rows get 1, 2 and 3. Since the column is part of the primary key, this keeps
            ' keys distinct even when the other four key parts repeat.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic has no default and rejects nulls, so callers must set it before the row
            ' is added. Otherwise the add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, in the order
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. FindByKey
            ' relies on this order, and while EnforceConstraints is on, a second row with all five
            ' values equal raises ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_621", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#End Region

#Region " Public Methods "

#End Region

#Region " Public Properties "
        ''' <summary>
        ''' Each column property returns its cached field, which is Nothing if InitVars ran on a
        ''' table that lacks that column.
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
        Public ReadOnly Property C4_TipoLimColumn() As DataColumn
            Get
                Return Me.dcC4_TipoLim
            End Get
        End Property
        Public ReadOnly Property C4_TassOrdColumn() As DataColumn
            Get
                Return Me.dcC4_TassOrd
            End Get
        End Property
        Public ReadOnly Property C4_ImpSostColumn() As DataColumn
            Get
                Return Me.dcC4_ImpSost
            End Get
        End Property
        Public ReadOnly Property C4_RitImpSosColumn() As DataColumn
            Get
                Return Me.dcC4_RitImpSos
            End Get
        End Property
        Public ReadOnly Property C4_BenefitColumn() As DataColumn
            Get
                Return Me.dcC4_Benefit
            End Get
        End Property

        Public ReadOnly Property C4_BenefitTassOrdColumn() As DataColumn
            Get
                Return Me.dcC4_BenefitTassOrd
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
        ''' Equals Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position; an index outside 0 to Count-1 makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_621Row
            Get
                Return CType(Me.Rows(index), _740_621Row)
            End Get
        End Property


        ''' <summary>
        ''' Same rebinding as the dataset Clone: the column fields are reset to the clone's own
        ''' columns, so typed access on the clone does not use this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_621DataTable = CType(MyBase.Clone(), _740_621DataTable)
            dt.InitVars()
            Return dt
        End Function
#End Region

#Region " Enumerators "
        ''' <summary>
        ''' Returns a detached typed row that already has its Sys_Identity number. The row joins the
        ''' table only through Add_740_621Row.
        ''' </summary>
        Public Function New_740_621Row() As _740_621Row
            Return CType(Me.NewRow(), _740_621Row)
        End Function

        Public Sub Remove_740_621Row(ByVal row As _740_621Row)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so
            ' RejectChanges cannot bring it back.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_621Row(ByVal row As _740_621Row)
            ' Adding checks the primary key and the not-null rules on Sys_Identity and Sys_NumDic,
            ' and throws when either check fails.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields the rows as untyped items, so loops over the table cast each one
            ' to _740_621Row.
            Return Me.Rows.GetEnumerator()
        End Function
#End Region

#Region " Protected Methods "
        ''' <summary>
        ''' The framework calls this from NewRow, so every row this table creates is a _740_621Row;
        ''' GetRowType reports the same type.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_621Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_621Row)
        End Function
#End Region

        ''' <summary>
        ''' The values go to Rows.Find in the primary key's column order. For example,
        ''' ("A","B","C","D",7) returns the row whose key columns hold exactly those values, or
        ''' Nothing when there is none.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_621Row
            Return (CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_621Row))
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties pass the current field value and the column's name to the base
    ''' row helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _740_621Row
        Inherits DataRowBase

#Region " Variables "
        ''' <summary>
        ''' Set once in the constructor; every property accessor reaches its column through it.
        ''' </summary>
        Private dt740_621 As _740_621DataTable
#End Region

#Region " Costructors, Initialization "
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row caches its table so the property accessors can reach the typed columns.
            Me.dt740_621 = CType(Me.Table, _740_621DataTable)
        End Sub

#End Region

#Region " Public Methods "

#End Region

#Region " Public Properties "
        Public Property FLAG() As String
            Get
                ' The getter hands the stored value and the column name to GetFieldString, and the
                ' setter hands the new value and the name to SetField. Handling of DBNull is left
                ' to those base helpers.
                Return MyBase.GetFieldString(Me(Me.dt740_621.FLAGColumn), Me.dt740_621.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.FLAGColumn), Value, Me.dt740_621.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.DatVarColumn), Me.dt740_621.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.DatVarColumn), Value, Me.dt740_621.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.OraVarColumn), Me.dt740_621.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.OraVarColumn), Value, Me.dt740_621.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.FlagEditColumn), Me.dt740_621.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.FlagEditColumn), Value, Me.dt740_621.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.ChiavePadreDicColumn), Me.dt740_621.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.ChiavePadreDicColumn), Value, Me.dt740_621.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.ChiavePadreCustomColumn), Me.dt740_621.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.ChiavePadreCustomColumn), Value, Me.dt740_621.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_621.ChiaveCustomColumn), Me.dt740_621.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.ChiaveCustomColumn), Value, Me.dt740_621.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A value is accepted when its text appears inside "0|1|2". For example, 1 gives "1",
        ''' which is found, so it is stored. 5 gives "5" and 12 gives "12", neither of which
        ''' appears, so only 0, 1 and 2 are written.
        ''' </summary>
        Public Property C4_TipoLim() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_621.C4_TipoLimColumn), Me.dt740_621.C4_TipoLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'controllo validita'
                If (Not "0|1|2".Contains(Value.ToString())) Then
                    ' A rejected value only shows a message box. The field keeps its previous
                    ' value and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C4_TipoLim della tabella 740_621", Value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_621.C4_TipoLimColumn), Value, Me.dt740_621.C4_TipoLimColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property C4_TassOrd() As Int64
            Get
                ' The plain getter always passes False as the last argument to GetFieldlong. The
                ' overload below lets the caller choose that flag instead.
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_TassOrdColumn), Me.dt740_621.C4_TassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_621.C4_TassOrdColumn), Value, Me.dt740_621.C4_TassOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldlong; writing still goes
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property C4_TassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_TassOrdColumn), Me.dt740_621.C4_TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_ImpSost() As Int64
            Get
                ' Same pattern as C4_TassOrd: the plain getter passes False, and the overload
                ' below forwards the caller's flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_ImpSostColumn), Me.dt740_621.C4_ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_621.C4_ImpSostColumn), Value, Me.dt740_621.C4_ImpSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_ImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_ImpSostColumn), Me.dt740_621.C4_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C4_RitImpSos() As Int64
            Get
                ' Like the other amount columns, this one is Int64 and its plain getter passes
                ' False to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_RitImpSosColumn), Me.dt740_621.C4_RitImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_621.C4_RitImpSosColumn), Value, Me.dt740_621.C4_RitImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_RitImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_RitImpSosColumn), Me.dt740_621.C4_RitImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C4_Benefit() As Int64
            Get
                ' Follows the same paired getter pattern as the other Int64 columns.
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_BenefitColumn), Me.dt740_621.C4_BenefitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_621.C4_BenefitColumn), Value, Me.dt740_621.C4_BenefitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_Benefit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_BenefitColumn), Me.dt740_621.C4_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_BenefitTassOrd() As Int64
            Get
                ' Plain getter with the flag fixed to False; the read-only overload below forwards
                ' the caller's choice.
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_BenefitTassOrdColumn), Me.dt740_621.C4_BenefitTassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_621.C4_BenefitTassOrdColumn), Value, Me.dt740_621.C4_BenefitTassOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_BenefitTassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_621.C4_BenefitTassOrdColumn), Me.dt740_621.C4_BenefitTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                ' Part of the primary key, limited to three characters by the column's MaxLength.
                Return MyBase.GetFieldString(Me(Me.dt740_621.Sys_NumArcColumn), Me.dt740_621.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_621.Sys_NumArcColumn), Value, Me.dt740_621.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity is part of the primary key, so writing a value that another row
                ' with the same four other key parts already holds raises ConstraintException once
                ' the row is in the table.
                Return MyBase.GetFieldInt(Me(Me.dt740_621.Sys_IdentityColumn), Me.dt740_621.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_621.Sys_IdentityColumn), Value, Me.dt740_621.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic rejects DBNull, so this setter must fill it before a new row is
                ' added.
                Return MyBase.GetFieldInt(Me(Me.dt740_621.Sys_NumDicColumn), Me.dt740_621.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_621.Sys_NumDicColumn), Value, Me.dt740_621.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Methods "

#End Region

    End Class

End Class

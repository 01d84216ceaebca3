' Defines a typed DataSet holding one table named "740_257" with fifteen columns, plus a row class
' that exposes each column as a typed property. A new instance builds the schema in code through
' InitClass, while the serialization constructor rebuilds it from an XML schema string and then
' merges it in. Both the DataSet and the table cache references (dt740_257 and the dc fields) to
' the live table and column objects, so InitVars must run after any step that produces new ones,
' such as cloning or deserialization. Rows are created by the table as _740_257Row, and their
' properties read and write through the DataRowBase field helpers, using the column name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code rather than into it, so
''' breakpoints are needed to stop inside it.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_257
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table in Tables. It must be the same object as
    ''' Tables("740_257"), which InitClass, InitVars and Clone keep in step.
    ''' </summary>
    Private dt740_257 As _740_257DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: if the info carries an "XmlSchema" string, the schema is parsed into a
    ''' scratch DataSet and copied in; otherwise the schema is built fresh in code. Row data is then
    ''' read by GetSerializationData in either case.
    ''' </summary>
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is added as an empty typed shell first, because the constructor that takes
            ' a DataTable only copies the name and settings. The columns arrive through the Merge
            ' below, which finds this table by name and adds the missing schema to it.
            If Not (ds.Tables("740_257") Is Nothing) Then
                Tables.Add(New _740_257DataTable(ds.Tables("740_257")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns and constraints that the
            ' typed shell lacks. False means preserveChanges is off.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached fields only after the merge, since before it the columns did not
            ' exist and every lookup would come back Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last so the rows are loaded into a DataSet whose tables and columns are already in
        ' place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table by name from Tables. If no "740_257" table exists, the field becomes
    ''' Nothing and the table-level rebind is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_257 = CType(Me.Tables("740_257"), _740_257DataTable)
        If Not dt740_257 Is Nothing Then dt740_257.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema for a freshly constructed instance. It creates the table through its
    ''' parameterless constructor, which defines all the columns and the key.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_257"

        ' With constraints enforced, the unique key, the non-null and the MaxLength rules are
        ' checked as rows are added or edited.
        Me.EnforceConstraints = True

        dt740_257 = New _740_257DataTable
        Tables.Add(dt740_257)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time serialization. The schema is
    ''' rebuilt in code or from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not serialized.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype. A
    ''' subclass of objtype does not match, and Nothing is returned when no table matches or the
    ''' collection is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable = Nothing
        For Each dtb In Tables


            If dtb.[GetType]() Is objtype Then

                Return CType(dtb, DataTableBase)

            End If
        Next

        Return Nothing
    End Function

#Region " DataTables "

    Public ReadOnly Property _740_257() As _740_257DataTable
        Get
            Return dt740_257
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a DataSet with the same schema and no rows. InitVars then points the
    ''' clone's own dt740_257 field at the table in the clone's Tables, so the typed property does
    ''' not refer to the source's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds740_257 As ds740_257 = CType(MyBase.Clone(), ds740_257)
        ds740_257.InitVars()

        Return ds740_257
    End Function

#End Region

#Region " DataTable definitions "
    ''' <summary>
    ''' Typed table for "740_257". It holds one cached DataColumn per column, read-only accessors
    ''' for them, typed row creation, and key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_257DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references used by the accessor properties and by _740_257Row. InitClass
        ''' sets them when it builds the columns, and InitVars resets them by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcS_CodFis As DataColumn
        Private dcS_Cod As DataColumn
        Private dcS_Data As DataColumn
        Private dcS_Imp As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set, then assigns fixed base-class settings. The second
        ''' constructor assigns the same values, so tables built either way carry identical
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_257")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, with no columns and no rows. The columns are
        ''' supplied afterwards by the DataSet's merge, and InitVars is then needed to bind the
        ''' fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Columns("name") returns Nothing for a missing column, so after a partial schema the
        ''' matching field stays Nothing and its accessors return Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcChiaveMov = Columns("ChiaveMov")
            Me.dcS_CodFis = Columns("S_CodFis")
            Me.dcS_Cod = Columns("S_Cod")
            Me.dcS_Data = Columns("S_Data")
            Me.dcS_Imp = Columns("S_Imp")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Defines the fifteen columns in the order added. MaxLength values are enforced on
        ''' assignment, so setting FLAG to "AB" (length 2 against a limit of 1) throws instead of
        ''' truncating.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' Tags the column with an extended property "PK" set to True. The key actually
            ' enforced is the UniqueConstraint at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)

            Me.dcS_CodFis = New DataColumn("S_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CodFis.MaxLength = 11
            Me.Columns.Add(Me.dcS_CodFis)

            ' Int16 column with no MaxLength. The row's S_Cod setter limits which values reach it.
            Me.dcS_Cod = New DataColumn("S_Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS_Cod)

            Me.dcS_Data = New DataColumn("S_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS_Data.MaxLength = 8
            Me.Columns.Add(Me.dcS_Data)

            Me.dcS_Imp = New DataColumn("S_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS_Imp)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            ' Required identity column: each new row takes the next value automatically, starting
            ' at 1 and rising by 1 (1, 2, 3…) within this table instance.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            ' Required and not auto-filled: a row left null here is rejected when it is added to
            ' the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes these five columns the primary key, so both the combination
            ' must be unique and each part must be non-null. FindByKey depends on this key and its
            ' column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_257", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

#Region " gestione colonne "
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property S_CodFisColumn() As DataColumn
            Get
                Return Me.dcS_CodFis
            End Get
        End Property

        Public ReadOnly Property S_CodColumn() As DataColumn
            Get
                Return Me.dcS_Cod
            End Get
        End Property

        Public ReadOnly Property S_DataColumn() As DataColumn
            Get
                Return Me.dcS_Data
            End Get
        End Property

        Public ReadOnly Property S_ImpColumn() As DataColumn
            Get
                Return Me.dcS_Imp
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

#End Region

        ''' <summary>
        ''' Same value as Rows.Count, exposed directly on the typed table.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row. An index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_257Row
            Get
                Return CType(Me.Rows(index), _740_257Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the DataSet Clone, the copy gets new column objects, so InitVars rebinds the
        ''' cached fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim _740_257DataTable As _740_257DataTable = CType(MyBase.Clone(), _740_257DataTable)
            _740_257DataTable.InitVars()
            Return _740_257DataTable
        End Function

        ''' <summary>
        ''' Returns a detached row with this table's schema, and the auto-increment value already
        ''' filled. It is not part of the table until Add_740_257Row is called.
        ''' </summary>
        Public Function New_740_257Row() As _740_257Row
            Return CType(Me.NewRow(), _740_257Row)
        End Function

        Public Sub Remove_740_257Row(ByVal row As _740_257Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the key, null and length rules. For example, a second row with the same
        ''' five key values throws a ConstraintException.
        ''' </summary>
        Public Sub Add_740_257Row(ByVal row As _740_257Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so For Each yields the _740_257Row instances as Object.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading, which is why every row in this table is a _740_257Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_257Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_257Row)
        End Function

        ''' <summary>
        ''' The arguments are matched positionally against the primary key in the order
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. Nothing is
        ''' returned when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_257Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_257Row)
        End Function

    End Class
    ''' <summary>
    ''' Typed row whose properties each pass the cell value and the column name to a DataRowBase
    ''' getter or SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_257Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once in the constructor, so each property reaches its column through
        ''' this field.
        ''' </summary>
        Private dt740_257 As _740_257DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt740_257 = CType(Me.Table, _740_257DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.FLAGColumn), dt740_257.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.FLAGColumn), Value, dt740_257.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.DatVarColumn), dt740_257.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.DatVarColumn), Value, dt740_257.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.OraVarColumn), dt740_257.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.OraVarColumn), Value, dt740_257.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.FlagEditColumn), dt740_257.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.FlagEditColumn), Value, dt740_257.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.ChiavePadreDicColumn), dt740_257.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.ChiavePadreDicColumn), Value, dt740_257.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.ChiavePadreCustomColumn), dt740_257.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.ChiavePadreCustomColumn), Value, dt740_257.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.ChiaveCustomColumn), dt740_257.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.ChiaveCustomColumn), Value, dt740_257.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.ChiaveMovColumn), dt740_257.ChiaveMovColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.ChiaveMovColumn), Value, dt740_257.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property S_CodFis() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.S_CodFisColumn), dt740_257.S_CodFisColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.S_CodFisColumn), Value, dt740_257.S_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort; writes are limited to the codes allowed in the associated
        ''' combo.
        ''' </summary>
        Public Property S_Cod() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_257.S_CodColumn), dt740_257.S_CodColumn.ColumnName)
            End Get
            Set(value As Int16)
                ' The value's text must occur inside "0|1|2", which only 0, 1 and 2 do. For 3, a
                ' message box is shown and the field keeps its previous value, with no exception
                ' raised.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 740_257")
                Else
                    MyBase.SetField(Me(dt740_257.S_CodColumn), value, dt740_257.S_CodColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_Data() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.S_DataColumn), dt740_257.S_DataColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.S_DataColumn), Value, dt740_257.S_DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False for the sign flag. The indexed overload below lets the
        ''' caller choose it.
        ''' </summary>
        Public Property S_Imp() As System.Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_257.S_ImpColumn), dt740_257.S_ImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt740_257.S_ImpColumn), Value, dt740_257.S_ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as S_Imp, but forwards bolNegative to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property S_Imp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_257.S_ImpColumn), dt740_257.S_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_257.Sys_NumArcColumn), dt740_257.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt740_257.Sys_NumArcColumn), Value, dt740_257.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the column's auto-increment. Setting it by hand overrides that value
        ''' for this row.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_257.Sys_IdentityColumn), dt740_257.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt740_257.Sys_IdentityColumn), Value, dt740_257.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_257.Sys_NumDicColumn), dt740_257.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt740_257.Sys_NumDicColumn), Value, dt740_257.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class

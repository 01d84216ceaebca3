' Defines a typed ADO.NET DataSet with one table named "740_135", whose rows expose every column
' as a String or Integer property. The outer class builds the table, or rebuilds it from a
' serialized schema, and caches it in dt740_135. The nested table class creates the columns, keeps
' one field per column and makes Codice, Sys_ProcessId and Sys_UserNumber the primary key. The
' nested row class reads and writes values through those column fields and reports every write to
' OnFieldChanged. Deserialization and Clone both end by calling InitVars, because the cached table
' and column fields are filled only by InitClass or InitVars.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the set go through runtime serialization via the protected constructor below,
''' and DebuggerStepThrough makes the debugger step over this code instead of into it.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_135
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, filled by InitClass or InitVars and returned by the
    ''' _740_135 property; it stays Nothing when a deserialized schema has no table named "740_135".
    ''' </summary>
    Private dt740_135 As _740_135DataTable

    ''' <summary>
    ''' Builds the empty set from scratch: InitClass sets the name and constraint flag and adds a
    ''' freshly built table with all its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema must be rebuilt before GetSerializationData loads
    ''' the rows, otherwise the data would have no typed table and columns to go into.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' "XmlSchema" holds the schema as an XML string; when it is absent, the else branch falls
        ' back to the same schema that the parameterless constructor builds.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ' The schema is parsed into a throwaway DataSet first, so its table name, set name and
            ' EnforceConstraints value can be read before anything is added to this instance.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not ds.Tables("740_135") Is Nothing Then
                ' The typed table is created through New(table), which takes only the name and
                ' adds no columns; its columns arrive in the Merge below.
                MyBase.Tables.Add(New _740_135DataTable(ds.Tables("740_135")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column and table that this set lacks from the
            ' parsed schema, which is how the typed table gets its columns in this path.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Merge runs before InitVars so the column lookups by name find the merged columns;
            ' calling it earlier would leave the dc fields Nothing.
            Call InitVars()
        Else
            Call InitClass()
        End If
        ' Loads the serialized data portion into the schema set up above.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name, then lets the table rebind its own column fields.
    ''' Deserialization and Clone call this after the tables already exist, so neither the table nor
    ''' its columns are created here.
    ''' </summary>
    Friend Sub InitVars()
        dt740_135 = MyBase.Tables("740_135")
        ' Guard for a set whose Tables collection has no "740_135" table, for example after
        ' deserializing a different schema; the cached field then stays Nothing.
        If Not dt740_135 Is Nothing Then
            dt740_135.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used only when the set is created empty. Creating the table here runs the table's own
    ''' InitClass, so its columns and primary key exist before the table joins the set.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_135"
        EnforceConstraints = True

        dt740_135 = New _740_135DataTable
        MyBase.Tables.Add(dt740_135)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties from being persisted on their own;
    ''' the table is rebuilt by InitClass or from the "XmlSchema" string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, so a subclass of the
    ''' requested type does not match; with a single table this yields the _740_135DataTable for
    ''' GetType(_740_135DataTable) and Nothing for any other type. The return relies on Option
    ''' Strict Off to narrow DataTable to DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If System.Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it is correct only after
    ''' InitClass or InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property _740_135() As _740_135DataTable
        Get
            Return dt740_135
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new ds740_135, and InitVars then points the clone's
    ''' cached field at the clone's own table rather than at a stale reference.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_135 = CType(MyBase.Clone, ds740_135)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: it creates and caches its columns, enforces the three-column key and makes the
    ''' table produce _740_135Row objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_135DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, set by InitClass when the table is built fresh, or by InitVars
        ''' after a clone or deserialization; the row properties read these fields on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcNome As DataColumn
        Private dcQuaA As DataColumn
        Private dcQuaB As DataColumn
        Private dcQuaC As DataColumn
        Private dcQuaE As DataColumn
        Private dcQuaF As DataColumn
        Private dcQuaG As DataColumn
        Private dcQuaH As DataColumn
        Private dcQuaL As DataColumn
        Private dcQuaN As DataColumn
        Private dcQuaP As DataColumn
        Private dcQuaR As DataColumn
        Private dcQuaLM As DataColumn
        Private dcQuaLC As DataColumn
        Private dcQuaNR As DataColumn
        Private dcPiuAnni As DataColumn
        Private dcDataAcq As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Constructor for a fresh table: InitClass adds every column and the key, and the next
        ''' lines set the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_135")
            InitClass()
            ' These five settings are repeated word for word in New(table), so a table built
            ' either way carries the same values; a change has to be made in both constructors.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Only the table name is taken from the argument; no columns are copied and InitClass is
        ''' not called. The columns must be supplied afterwards, as the outer deserialization
        ''' constructor does through Merge before InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks every column up by name; DataColumnCollection returns Nothing for an unknown name,
        ''' so a schema missing a column leaves that field Nothing, and the matching row property
        ''' then fails when it dereferences it.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcCodice = MyBase.Columns("Codice")
            dcNome = MyBase.Columns("Nome")
            dcQuaA = MyBase.Columns("QuaA")
            dcQuaB = MyBase.Columns("QuaB")
            dcQuaC = MyBase.Columns("QuaC")
            dcQuaE = MyBase.Columns("QuaE")
            dcQuaF = MyBase.Columns("QuaF")
            dcQuaG = MyBase.Columns("QuaG")
            dcQuaH = MyBase.Columns("QuaH")
            dcQuaL = MyBase.Columns("QuaL")
            dcQuaN = MyBase.Columns("QuaN")
            dcQuaP = MyBase.Columns("QuaP")
            dcQuaR = MyBase.Columns("QuaR")
            dcQuaLM = MyBase.Columns("QuaLM")
            dcQuaLC = MyBase.Columns("QuaLC")
            dcQuaNR = MyBase.Columns("QuaNR")
            dcPiuAnni = MyBase.Columns("PiuAnni")
            dcDataAcq = MyBase.Columns("DataAcq")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Builds the schema in column order, so each Ordinal passed to OnFieldChanged by the row
        ''' class follows the order of the Add calls, from FLAG at 0 to Sys_UserNumber at 24;
        ''' inserting a column here shifts the ordinals of every column after it.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by ADO.NET on string columns: FLAG accepts a value such as "X"
            ' and rejects a two-character value with an ArgumentException when it is stored in a
            ' row.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Codice is limited to 8 characters, so a 9-character code is rejected on assignment
            ' rather than being truncated.
            dcCodice.MaxLength = 8
            ' The "PK" extended property is only a tag stored on the column; the UniqueConstraint
            ' at the end of this method is what makes ADO.NET enforce the key.
            dcCodice.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodice)

            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 60
            MyBase.Columns.Add(dcNome)

            dcQuaA = New DataColumn("QuaA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaA.MaxLength = 1
            MyBase.Columns.Add(dcQuaA)

            dcQuaB = New DataColumn("QuaB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaB.MaxLength = 1
            MyBase.Columns.Add(dcQuaB)

            dcQuaC = New DataColumn("QuaC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaC.MaxLength = 1
            MyBase.Columns.Add(dcQuaC)

            dcQuaE = New DataColumn("QuaE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaE.MaxLength = 1
            MyBase.Columns.Add(dcQuaE)

            dcQuaF = New DataColumn("QuaF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaF.MaxLength = 1
            MyBase.Columns.Add(dcQuaF)

            dcQuaG = New DataColumn("QuaG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaG.MaxLength = 1
            MyBase.Columns.Add(dcQuaG)

            dcQuaH = New DataColumn("QuaH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaH.MaxLength = 1
            MyBase.Columns.Add(dcQuaH)

            dcQuaL = New DataColumn("QuaL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaL.MaxLength = 1
            MyBase.Columns.Add(dcQuaL)

            dcQuaN = New DataColumn("QuaN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaN.MaxLength = 1
            MyBase.Columns.Add(dcQuaN)

            dcQuaP = New DataColumn("QuaP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaP.MaxLength = 1
            MyBase.Columns.Add(dcQuaP)

            dcQuaR = New DataColumn("QuaR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaR.MaxLength = 1
            MyBase.Columns.Add(dcQuaR)

            dcQuaLM = New DataColumn("QuaLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaLM.MaxLength = 1
            MyBase.Columns.Add(dcQuaLM)

            dcQuaLC = New DataColumn("QuaLC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaLC.MaxLength = 1
            MyBase.Columns.Add(dcQuaLC)

            dcQuaNR = New DataColumn("QuaNR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaNR.MaxLength = 1
            MyBase.Columns.Add(dcQuaNR)

            dcPiuAnni = New DataColumn("PiuAnni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPiuAnni.MaxLength = 1
            MyBase.Columns.Add(dcPiuAnni)

            dcDataAcq = New DataColumn("DataAcq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataAcq.MaxLength = 8
            MyBase.Columns.Add(dcDataAcq)

            ' Sys_Identity is filled by ADO.NET: with seed 1 and step 1, the first row created in
            ' an empty table gets 1, the next gets 2, and so on, and AllowDBNull False forbids
            ' clearing it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_ProcessId and Sys_UserNumber carry no MaxLength or default, but both are part of
            ' the primary key declared below.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The final True makes this unique constraint the table's primary key over Codice,
            ' Sys_ProcessId and Sys_UserNumber in that order. Two rows may share a Codice as long
            ' as one of the other two values differs, and FindByKey depends on this key being set.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_135", New DataColumn() {dcCodice, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Each xxxColumn property below returns the cached field, so it reflects whatever
        ''' InitClass or InitVars last stored and is Nothing before either has run.
        ''' </summary>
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

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        Public ReadOnly Property QuaAColumn() As DataColumn
            Get
                Return dcQuaA
            End Get
        End Property

        Public ReadOnly Property QuaBColumn() As DataColumn
            Get
                Return dcQuaB
            End Get
        End Property

        Public ReadOnly Property QuaCColumn() As DataColumn
            Get
                Return dcQuaC
            End Get
        End Property

        Public ReadOnly Property QuaEColumn() As DataColumn
            Get
                Return dcQuaE
            End Get
        End Property

        Public ReadOnly Property QuaFColumn() As DataColumn
            Get
                Return dcQuaF
            End Get
        End Property

        Public ReadOnly Property QuaGColumn() As DataColumn
            Get
                Return dcQuaG
            End Get
        End Property

        Public ReadOnly Property QuaHColumn() As DataColumn
            Get
                Return dcQuaH
            End Get
        End Property

        Public ReadOnly Property QuaLColumn() As DataColumn
            Get
                Return dcQuaL
            End Get
        End Property

        Public ReadOnly Property QuaNColumn() As DataColumn
            Get
                Return dcQuaN
            End Get
        End Property

        Public ReadOnly Property QuaPColumn() As DataColumn
            Get
                Return dcQuaP
            End Get
        End Property

        Public ReadOnly Property QuaRColumn() As DataColumn
            Get
                Return dcQuaR
            End Get
        End Property

        Public ReadOnly Property QuaLMColumn() As DataColumn
            Get
                Return dcQuaLM
            End Get
        End Property

        Public ReadOnly Property QuaLCColumn() As DataColumn
            Get
                Return dcQuaLC
            End Get
        End Property

        Public ReadOnly Property QuaNRColumn() As DataColumn
            Get
                Return dcQuaNR
            End Get
        End Property

        Public ReadOnly Property PiuAnniColumn() As DataColumn
            Get
                Return dcPiuAnni
            End Get
        End Property

        Public ReadOnly Property DataAcqColumn() As DataColumn
            Get
                Return dcDataAcq
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows that are in the Deleted state.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Option Strict Off lets the DataRow from Rows(index) be returned as _740_135Row; this
        ''' holds because NewRowFromBuilder creates every row in this table as that type. An index
        ''' outside 0 to Count - 1 makes the DataRowCollection throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_135Row
            Get
                Return MyBase.Rows(index)
            End Get
        End Property

        ''' <summary>
        ''' As in the outer Clone, the copied columns exist only in the clone's Columns collection,
        ''' so InitVars rebinds the cached dc fields to them by name.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_135DataTable = CType(MyBase.Clone, _740_135DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and receives its next Sys_Identity value as soon as it is
        ''' created. It joins the table only through Add_740_135Row, so its key columns should be
        ''' set before that call.
        ''' </summary>
        Public Function New_740_135Row() As _740_135Row
            Return MyBase.NewRow
        End Function

        ''' <summary>
        ''' Rows.Remove removes the row outright instead of marking it Deleted, so no pending
        ''' deletion is left for a later update to pick up.
        ''' </summary>
        Public Sub Remove_740_135Row(ByVal row As _740_135Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary-key constraint, so a second row with the same Codice,
        ''' Sys_ProcessId and Sys_UserNumber raises a ConstraintException instead of being added.
        ''' </summary>
        Public Sub Add_740_135Row(ByVal row As _740_135Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Makes For Each over the table walk its rows; each item comes back as Object and is a
        ''' _740_135Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this whenever it creates a row, including through NewRow and data loading,
        ''' so every row in this table is a _740_135Row; GetRowType below must name the same type.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_135Row(builder)
        End Function

        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_740_135Row)
        End Function

        ''' <summary>
        ''' The values must follow the key order set in InitClass (Codice, Sys_ProcessId,
        ''' Sys_UserNumber). For example, ("A1", 3, 7) matches only the row holding all three
        ''' values, and the result is Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_135Row
            Return MyBase.Rows.Find(New Object() {Codice, Sys_ProcessId, Sys_UserNumber})
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property maps to one column and uses the DataRowBase helpers to read and
    ''' write the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_135Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached typed table, cast once in the constructor so the properties can reach the column
        ''' fields without casting Me.Table on every access.
        ''' </summary>
        Private dt740_135 As _740_135DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because ADO.NET builds these rows only through NewRowFromBuilder
            ' of _740_135DataTable.
            Me.dt740_135 = CType(Me.Table, _740_135DataTable)
        End Sub

        '''meta FLD='FLAG' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property FLAG() As String
            Get
                ' Reads by column name taken from the cached column field, so a rename in
                ' InitClass carries through here without changing this getter.
                Return MyBase.GetFieldString(Me.dt740_135.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter first stores the value, so a value over the column's MaxLength
                ' throws before OnFieldChanged runs and no change is reported.
                MyBase.SetField(dt740_135.FLAGColumn.ColumnName, Value)
                ' The literal name and the ordinal must match the column; here "FLAG" is column 0,
                ' as in InitClass.
                Me.OnFieldChanged("FLAG", dt740_135.FLAGColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='DatVar' TYP='STR' LEN=6 CAM='740C' IDX=' ' KEY=' '
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.DatVarColumn.ColumnName, Value)
                Me.OnFieldChanged("DatVar", dt740_135.DatVarColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='OraVar' TYP='STR' LEN=4 CAM='740C' IDX=' ' KEY=' '
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.OraVarColumn.ColumnName, Value)
                Me.OnFieldChanged("OraVar", dt740_135.OraVarColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='FlagEdit' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.FlagEditColumn.ColumnName, Value)
                Me.OnFieldChanged("FlagEdit", dt740_135.FlagEditColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='Codice' TYP='STR' LEN=8 CAM='740C' IDX=' ' KEY='P'
        Public Property Codice() As String
            Get
                ' Codice is the first of the three key columns.
                Return MyBase.GetFieldString(Me.dt740_135.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Changing Codice on a row that is already in the table rechecks the primary key,
                ' so giving it a code that another row already has with the same Sys_ProcessId and
                ' Sys_UserNumber is rejected.
                MyBase.SetField(Me.dt740_135.CodiceColumn.ColumnName, Value)
                Me.OnFieldChanged("Codice", dt740_135.CodiceColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='Nome' TYP='STR' LEN=60 CAM='740C' IDX=' ' KEY=' '
        Public Property Nome() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.NomeColumn.ColumnName, Value)
                Me.OnFieldChanged("Nome", dt740_135.NomeColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaA' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaA() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaAColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaA", dt740_135.QuaAColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaB' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaB() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaBColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaB", dt740_135.QuaBColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaC' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaC() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaCColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaC", dt740_135.QuaCColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaE' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaE() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaEColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaE", dt740_135.QuaEColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaF' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaF() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaFColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaF", dt740_135.QuaFColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaG' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaG() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaGColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaG", dt740_135.QuaGColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaH' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaH() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaHColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaH", dt740_135.QuaHColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaL' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaL() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaLColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaL", dt740_135.QuaLColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaN' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaN() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaNColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaN", dt740_135.QuaNColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaP' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaP() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaPColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaP", dt740_135.QuaPColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaR' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaR() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaRColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaR", dt740_135.QuaRColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaLM' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaLM() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaLMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaLMColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaLM", dt740_135.QuaLMColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaLC' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaLC() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaLCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaLCColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaLC", dt740_135.QuaLCColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='QuaNR' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property QuaNR() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.QuaNRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.QuaNRColumn.ColumnName, Value)
                Me.OnFieldChanged("QuaNR", dt740_135.QuaNRColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='PiuAnni' TYP='STR' LEN=1 CAM='740C' IDX=' ' KEY=' '
        Public Property PiuAnni() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.PiuAnniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.PiuAnniColumn.ColumnName, Value)
                Me.OnFieldChanged("PiuAnni", dt740_135.PiuAnniColumn.Ordinal)
            End Set
        End Property

        '''meta FLD='DataAcq' TYP='STR' LEN=8 CAM='740C' IDX=' ' KEY=' '
        Public Property DataAcq() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_135.DataAcqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_135.DataAcqColumn.ColumnName, Value)
                ' DataAcq is the last string column, at ordinal 21, and it allows 8 characters.
                Me.OnFieldChanged("DataAcq", dt740_135.DataAcqColumn.Ordinal)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' The integer getters pass the DataColumn itself to GetFieldInt, whereas the
                ' string getters pass a column name.
                Return MyBase.GetFieldInt(dt740_135.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is normally assigned by auto-increment; writing it by hand can
                ' collide with later generated values, since the counter keeps running from its
                ' own last value.
                MyBase.SetField(dt740_135.Sys_IdentityColumn.ColumnName, Value)
                ' Unlike the string setters, the three integer setters report the change using the
                ' column's ColumnName instead of a literal, which gives the same text as long as
                ' InitClass keeps the name.
                Me.OnFieldChanged(dt740_135.Sys_IdentityColumn.ColumnName, dt740_135.Sys_IdentityColumn.Ordinal)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                ' Sys_ProcessId is the second key column, so FindByKey and the unique constraint
                ' both depend on its value.
                Return MyBase.GetFieldInt(Me.dt740_135.Sys_ProcessIdColumn)
            End Get
            Set(ByVal Value As Integer)
                ' Changing this value on an attached row rechecks the three-column key in the same
                ' way as the Codice setter does.
                MyBase.SetField(Me.dt740_135.Sys_ProcessIdColumn.ColumnName, Value)
                Me.OnFieldChanged(dt740_135.Sys_ProcessIdColumn.ColumnName, dt740_135.Sys_ProcessIdColumn.Ordinal)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                ' Sys_UserNumber is the third key column, at ordinal 24, the last one added in
                ' InitClass.
                Return MyBase.GetFieldInt(Me.dt740_135.Sys_UserNumberColumn)
            End Get
            Set(ByVal Value As Integer)
                ' Like the other key setters, this can raise a ConstraintException when the new
                ' combination duplicates an existing row's key.
                MyBase.SetField(Me.dt740_135.Sys_UserNumberColumn.ColumnName, Value)
                Me.OnFieldChanged(dt740_135.Sys_UserNumberColumn.ColumnName, dt740_135.Sys_UserNumberColumn.Ordinal)
            End Set
        End Property

    End Class

End Class

' Defines a strongly typed DataSet with one table, DB_TabAddComIrpef, plus its typed table and row
' classes. The dataset builds the table in code through InitClass, or, when deserialized, rebuilds
' it from an XML schema string stored in the serialization info. The table keeps references to its
' nine columns in private fields, and rows read and write fields through the table's *Column
' properties. When a table's columns are created somewhere other than InitClass, as in
' deserialization or Clone, InitVars must run afterwards so those cached column fields point to
' the table's actual columns.
Option Strict On
Option Explicit On

Imports System.Data.Common
Imports System.ComponentModel
Imports System.Runtime.Serialization


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabAddComIrpef
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached typed reference to the single table. It is set by InitClass or InitVars and is what
    ''' the _DB_TabAddComIrpef property returns.
    ''' </summary>
    Private dtDB_TabAddComIrpef As _DB_TabAddComIrpefDataTable

    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub
    ''' <summary>
    ''' Deserialization constructor. It is called by the runtime with the data written when the
    ''' dataset was serialized.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        '-- Codice speciale
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then

            ' A throwaway DataSet parses the schema so that table name, columns and constraints
            ' can be copied into this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table made from the parsed table only copies its name and has no columns
            ' yet. The Merge below supplies them, because MissingSchemaAction.Add adds any column
            ' the target lacks.
            If Not (ds.Tables("DB_TabAddComIrpef") Is Nothing) Then _
                MyBase.Tables.Add(New _DB_TabAddComIrpefDataTable(ds.Tables("DB_TabAddComIrpef")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            '-- !!! Quest'istruzione e' delicata per prestazioni
            '-- Es. l'apertura di un dataset con molte righe puo' richiedere minuti.
            '-- E' proprio quest'istruzione che pesa !!!
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars must run after Merge, since only then do the typed table's columns exist to
            ' be bound by name.
            InitVars()

        Else

            InitClass()

        End If

        ' Runs in both branches, after the table exists, so serialized data has a table to go
        ' into.
        GetSerializationData(info, context)

    End Sub
    ''' <summary>
    ''' Rebinds the cached table field by name and, if the table exists, its column fields. If the
    ''' table is absent, the field is left as Nothing and the table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()

        dtDB_TabAddComIrpef = CType(MyBase.Tables("DB_TabAddComIrpef"), _DB_TabAddComIrpefDataTable)
        If (Not (dtDB_TabAddComIrpef) Is Nothing) Then
            dtDB_TabAddComIrpef.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' Builds the dataset from scratch: names it, turns constraint checking on, and adds one typed
    ''' table whose constructor creates all columns.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "dsDB_TabAddComIrpef"
        EnforceConstraints = True

        dtDB_TabAddComIrpef = New _DB_TabAddComIrpefDataTable
        MyBase.Tables.Add(dtDB_TabAddComIrpef)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells the DataSet not to persist the
    ''' Tables and Relations properties themselves, since the table is rebuilt by InitClass or from
    ''' the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. A subclass of objtype does
    ''' not match. It returns Nothing when no table matches, including when Tables is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As DataTable

        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing

    End Function


    Public ReadOnly Property _DB_TabAddComIrpef() As _DB_TabAddComIrpefDataTable
        Get
            Return dtDB_TabAddComIrpef
        End Get
    End Property
    ''' <summary>
    ''' MyBase.Clone creates a new instance of this type and copies the schema but no rows. InitVars
    ''' then points the clone's cached field at its own copied table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln As dsDB_TabAddComIrpef = CType(MyBase.Clone, dsDB_TabAddComIrpef)
        cln.InitVars()
        Return cln

    End Function

    ''''' XSD

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAddComIrpefDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Column references cached for the *Column properties. They are filled either by
        ''' InitClass, which creates the columns, or by InitVars, which looks them up by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodCat As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcComune As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcAddizionale As DataColumn
        Private dcAliqSaldo As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Parameterless constructor used by the dataset's InitClass. It creates all columns
        ''' itself, then sets the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabAddComIrpef")

            InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""

            '-- Testata
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Constructor used during deserialization. It takes only the name of the given table and
        ''' sets the same base properties as the other constructor. The columns come later from the
        ''' dataset's Merge, after which InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""

            '-- Testata
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Looks each column up by name. The DataColumnCollection string indexer returns Nothing
        ''' for a missing name, so a schema lacking a column leaves that field Nothing, and the row
        ''' property using it then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcCodCat = MyBase.Columns("CodCat")
            dcFlagLoc = MyBase.Columns("FlagLoc")
            dcComune = MyBase.Columns("Comune")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcAddizionale = MyBase.Columns("Addizionale")
            dcAliqSaldo = MyBase.Columns("AliqSaldo")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub
        Private Sub InitClass()

            ' The string columns are capped with MaxLength. For example, assigning a
            ' five-character value to CodCat (limit 4) raises an exception.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcCodCat = New DataColumn("CodCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCat.MaxLength = 4
            MyBase.Columns.Add(dcCodCat)

            dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcFlagLoc)

            dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 40
            MyBase.Columns.Add(dcComune)

            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            ' Addizionale and AliqSaldo have no MaxLength and accept DBNull, so reading them goes
            ' through the row's GetFieldDec.
            dcAddizionale = New DataColumn("Addizionale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAddizionale)

            dcAliqSaldo = New DataColumn("AliqSaldo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqSaldo)

            ' Sys_Identity is generated locally. Each new row gets the next value starting at 1
            ' with step 1 (1, 2, 3…), and it can never be null.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Passing True as the last argument makes CodCat plus FlagLoc the table's primary key,
            ' which FindByKey relies on. Adding a second row with the same pair, for example
            ' ("A1","S") twice, raises a ConstraintException while constraints are enforced.
            MyBase.Constraints.Add(New UniqueConstraint("UqcDB_TabAddComIrpef", _
                    New DataColumn() { _
                    dcCodCat _
                  , dcFlagLoc _
                  }, True))


        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property CodCatColumn() As DataColumn
            Get
                Return dcCodCat
            End Get
        End Property
        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property
        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get
        End Property
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property
        Public ReadOnly Property AddizionaleColumn() As DataColumn
            Get
                Return dcAddizionale
            End Get
        End Property
        Public ReadOnly Property AliqSaldoColumn() As DataColumn
            Get
                Return dcAliqSaldo
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at index to the typed row. An index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabAddComIrpefRow
            Get
                Return CType(MyBase.Rows(index), _DB_TabAddComIrpefRow)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the dataset's Clone: the copy gets the schema without rows, and InitVars
        ''' rebinds its own column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _DB_TabAddComIrpefDataTable = CType(MyBase.Clone, _DB_TabAddComIrpefDataTable)
            cln.InitVars()
            Return cln

        End Function
        ''' <summary>
        ''' The returned row is detached. It already has its Sys_Identity value but belongs to the
        ''' table only after Add_DB_TabAddComIrpefRow.
        ''' </summary>
        Public Function New_DB_TabAddComIrpefRow() As _DB_TabAddComIrpefRow
            Return CType(MyBase.NewRow, _DB_TabAddComIrpefRow)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted.
        ''' </summary>
        Public Sub Remove_DB_TabAddComIrpefRow(ByVal row As _DB_TabAddComIrpefRow)
            MyBase.Rows.Remove(row)
        End Sub
        Public Sub Add_DB_TabAddComIrpefRow(ByVal row As _DB_TabAddComIrpefRow)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the rows as untyped objects. Each item is a _DB_TabAddComIrpefRow because of
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates goes through here, which is why the casts in Item and
        ''' New_DB_TabAddComIrpefRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabAddComIrpefRow(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabAddComIrpefRow)
        End Function
        ''' <summary>
        ''' Looks a row up by the primary key defined in InitClass, with values in key order CodCat
        ''' then FlagLoc. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal CodCat As String, ByVal FlagLoc As String) As _DB_TabAddComIrpefRow
            Return CType(Me.Rows.Find(New Object() {CodCat, FlagLoc}), _DB_TabAddComIrpefRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAddComIrpefRow
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, cast once in the constructor so that each property can reach the
        ''' cached column objects.
        ''' </summary>
        Private dtDB_TabAddComIrpef As _DB_TabAddComIrpefDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtDB_TabAddComIrpef = CType(MyBase.Table, _DB_TabAddComIrpefDataTable)
        End Sub

        ''' <summary>
        ''' Each property reads through the base class's typed getter and writes through SetField,
        ''' passing the column's name along with the current value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.FLAGColumn), dtDB_TabAddComIrpef.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.FLAGColumn), value, dtDB_TabAddComIrpef.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property CodCat() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.CodCatColumn), dtDB_TabAddComIrpef.CodCatColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.CodCatColumn), value, dtDB_TabAddComIrpef.CodCatColumn.ColumnName)
            End Set
        End Property
        Public Property FlagLoc() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.FlagLocColumn), dtDB_TabAddComIrpef.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.FlagLocColumn), value, dtDB_TabAddComIrpef.FlagLocColumn.ColumnName)
            End Set
        End Property
        Public Property Comune() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.ComuneColumn), dtDB_TabAddComIrpef.ComuneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.ComuneColumn), value, dtDB_TabAddComIrpef.ComuneColumn.ColumnName)
            End Set
        End Property
        Public Property Manuale() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.ManualeColumn), dtDB_TabAddComIrpef.ManualeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.ManualeColumn), value, dtDB_TabAddComIrpef.ManualeColumn.ColumnName)
            End Set
        End Property
        Public Property DataVar() As String
            Get
                Return MyBase.GetFieldString(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.DataVarColumn), dtDB_TabAddComIrpef.DataVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call MyBase.SetField(Of String)(MyBase.Item(dtDB_TabAddComIrpef.DataVarColumn), value, dtDB_TabAddComIrpef.DataVarColumn.ColumnName)
            End Set
        End Property
        Public Property Addizionale() As Decimal
            Get
                ' The parameterless form always passes False for bolNegative. Use the
                ' Addizionale(bolNegative) overload to pass another value.
                Return MyBase.GetFieldDec(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.AddizionaleColumn), dtDB_TabAddComIrpef.AddizionaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Call MyBase.SetField(Of Decimal)(MyBase.Item(dtDB_TabAddComIrpef.AddizionaleColumn), value, dtDB_TabAddComIrpef.AddizionaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Addizionale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.AddizionaleColumn), dtDB_TabAddComIrpef.AddizionaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AliqSaldo() As Decimal
            Get
                Return MyBase.GetFieldDec(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.AliqSaldoColumn), dtDB_TabAddComIrpef.AliqSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Call MyBase.SetField(Of Decimal)(MyBase.Item(dtDB_TabAddComIrpef.AliqSaldoColumn), value, dtDB_TabAddComIrpef.AliqSaldoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards bolNegative unchanged to GetFieldDec. Writes go through
        ''' the parameterless AliqSaldo property.
        ''' </summary>
        Public ReadOnly Property AliqSaldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.AliqSaldoColumn), dtDB_TabAddComIrpef.AliqSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Normally filled by the column's auto-increment. Setting it by hand can collide with
        ''' values the table generates later.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Of Object)(MyBase.Item(dtDB_TabAddComIrpef.Sys_IdentityColumn), dtDB_TabAddComIrpef.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Call MyBase.SetField(Of Integer)(MyBase.Item(dtDB_TabAddComIrpef.Sys_IdentityColumn), value, dtDB_TabAddComIrpef.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

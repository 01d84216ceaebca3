' Defines a typed DataSet holding one table, "740_699". Its nested table class builds 23 columns
' with length limits, an auto-numbered identity column and a six-column primary key. Its nested
' row class exposes each column as a typed property. A new dataset runs InitClass, which creates
' the table and its columns directly. A deserialized dataset instead rebuilds the schema from the
' serialized XML schema and then calls InitVars, which rebinds the cached table and column fields
' by name. Every row property reads and writes through those cached column fields, so they must be
' bound before any row is used.
Option Strict Off
Option Explicit On

Imports System.Collections
Imports System.Data
Imports System.Data.Common
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable, together with the protected (SerializationInfo, StreamingContext) constructor,
''' lets the dataset round-trip through runtime serialization. DebuggerStepThrough makes the
''' debugger step over its members.
''' </summary>
<DebuggerStepThrough(), Serializable()> _
Public Class ds740_699
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, returned by the _740_699 property. InitClass sets it
    ''' for a new instance, and InitVars sets it after deserialization or cloning.
    ''' </summary>
    Private dt740_699 As _740_699DataTable

#Region "Designer Code"

    Public Sub New()
        MyBase.New()

        Me.InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the info carries an "XmlSchema" entry, the schema is
    ''' parsed into a scratch DataSet and the typed table is rebuilt from it. Otherwise InitClass
    ''' builds the default table. In both cases GetSerializationData loads the serialized content
    ''' last, once the table and its columns exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table is created through its (DataTable) constructor, which takes only the
            ' name and adds no columns. The columns arrive in the Merge call below. Merge matches
            ' this table by its name "740_699" and, with MissingSchemaAction.Add, adds the columns
            ' missing from it.
            If (ds.Tables("740_699") IsNot Nothing) Then
                MyBase.Tables.Add(New _740_699DataTable(ds.Tables("740_699")))
            End If
            ' The name and the EnforceConstraints flag are copied from the serialized schema. This
            ' way the restored dataset keeps the serialized values rather than the InitClass
            ' defaults ("ds740_699", constraints on).
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge, because only then do the columns exist to be looked
            ' up by name.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    <DebuggerNonUserCode()> _
    Friend Sub InitVars()

        dt740_699 = CType(MyBase.Tables("740_699"), _740_699DataTable)

        If dt740_699 IsNot Nothing Then
            dt740_699.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh dataset. The table's parameterless constructor already creates all columns
    ''' and the key constraint, so the table is complete before it is added to Tables.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_699"
        ' With EnforceConstraints on, the primary-key constraint and the non-nullable columns are
        ' checked as soon as rows are added or changed.
        Me.EnforceConstraints = True


        dt740_699 = New _740_699DataTable()


        MyBase.Tables.Add(dt740_699)
    End Sub

    ''' <summary>
    ''' Reports False so the Tables collection is not persisted as a separate serialized property.
    ''' The typed constructors recreate the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations. This dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when there is
    ''' none. Base types do not match. For example, GetType(ds740_699._740_699DataTable) returns the
    ''' one table, but GetType(DataTableBase) returns Nothing even though the table derives from it.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        Dim tbToReturn As DataTable
        For Each tbToReturn In MyBase.Tables
            If Object.Equals(tbToReturn.GetType(), objtype) Then
                Return CType(tbToReturn, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

#End Region

#Region "Table - 740_699"

    ''' <summary>
    ''' Returns the cached field rather than doing a fresh lookup in Tables, so it reflects
    ''' whichever of InitClass or InitVars ran last.
    ''' </summary>
    Public ReadOnly Property _740_699() As _740_699DataTable
        Get
            Return dt740_699
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_699 = CType(MyBase.Clone, ds740_699)

        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table. Columns are created in InitClass, cached in fields, and exposed through the
    ''' *Column properties, which the row class uses for every read and write.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_699DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column field is assigned in InitClass for a new table and re-read by name in
        ''' InitVars. Row properties dereference these fields, so a field left Nothing makes the
        ''' matching row property throw.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcRigo As DataColumn
        Private dcDataEstr As DataColumn
        Private dcSerie As DataColumn
        Private dcNumEstr As DataColumn
        Private dcSottNum As DataColumn
        Private dcCodComUffReg As DataColumn
        Private dcSubCod As DataColumn
        Private dcComUffReg As DataColumn
        Private dcCodIdContr As DataColumn
        Private dcNo30GG As DataColumn
        Private dcAnnoPresEstr As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        <DebuggerNonUserCode()> _
        Friend Sub New()
            MyBase.New("740_699")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        <DebuggerNonUserCode()> _
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        <DebuggerNonUserCode()> _
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcRigo = MyBase.Columns("Rigo")
            Me.dcDataEstr = MyBase.Columns("DataEstr")
            Me.dcSerie = MyBase.Columns("Serie")
            Me.dcNumEstr = MyBase.Columns("NumEstr")
            Me.dcSottNum = MyBase.Columns("SottNum")
            Me.dcCodComUffReg = MyBase.Columns("CodComUffReg")
            Me.dcSubCod = MyBase.Columns("SubCod")
            Me.dcComUffReg = MyBase.Columns("ComUffReg")
            Me.dcCodIdContr = MyBase.Columns("CodIdContr")
            Me.dcNo30GG = MyBase.Columns("No30GG")
            Me.dcAnnoPresEstr = MyBase.Columns("AnnoPresEstr")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' MaxLength is enforced on String columns: assigning a longer value throws
            ' ArgumentException. For example, DatVar accepts "123456" but rejects "1234567". The
            ' same rule applies to every limit in this method.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata stored on the column. The key that is actually
            ' enforced is the UniqueConstraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)


            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            ' Rigo is Int16, so it only holds values from -32768 to 32767 and is the only column
            ' with a small integer type.
            dcRigo = New DataColumn("Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRigo)

            dcDataEstr = New DataColumn("DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataEstr.MaxLength = 8
            MyBase.Columns.Add(dcDataEstr)

            dcSerie = New DataColumn("Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSerie.MaxLength = 2
            MyBase.Columns.Add(dcSerie)

            dcNumEstr = New DataColumn("NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumEstr.MaxLength = 9
            MyBase.Columns.Add(dcNumEstr)

            dcSottNum = New DataColumn("SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSottNum.MaxLength = 3
            MyBase.Columns.Add(dcSottNum)


            dcCodComUffReg = New DataColumn("CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComUffReg.MaxLength = 3
            MyBase.Columns.Add(dcCodComUffReg)

            dcSubCod = New DataColumn("SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSubCod.MaxLength = 1
            MyBase.Columns.Add(dcSubCod)

            dcComUffReg = New DataColumn("ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ComUffReg has the widest limit in the table, at 28 characters.
            dcComUffReg.MaxLength = 28
            MyBase.Columns.Add(dcComUffReg)

            dcCodIdContr = New DataColumn("CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIdContr.MaxLength = 17
            MyBase.Columns.Add(dcCodIdContr)

            dcNo30GG = New DataColumn("No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNo30GG.MaxLength = 1
            MyBase.Columns.Add(dcNo30GG)

            dcAnnoPresEstr = New DataColumn("AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoPresEstr.MaxLength = 4
            MyBase.Columns.Add(dcAnnoPresEstr)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' With seed 1 and step 1, rows created in a fresh table receive 1, 2, 3 and so on. The
            ' generated value satisfies AllowDBNull = False without the caller setting it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is non-nullable and has neither a default nor auto-increment. The caller
            ' must therefore assign it before the row is added, or the add is rejected.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' With isPrimaryKey True, these six columns become the table's PrimaryKey. That also
            ' makes them non-nullable, and it is the key Rows.Find searches in FindByKey. The
            ' column order here is the argument order FindByKey uses. Two rows equal in all six
            ' values are rejected, while rows differing only in Sys_NumArc are allowed.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_699", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' This and the following *Column properties return the cached fields without a lookup.
        ''' They are Nothing only if InitVars could not find the named column.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property DataEstrColumn() As DataColumn
            Get
                Return dcDataEstr
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As DataColumn
            Get
                Return dcSerie
            End Get
        End Property

        Public ReadOnly Property NumEstrColumn() As DataColumn
            Get
                Return dcNumEstr
            End Get
        End Property

        Public ReadOnly Property SottNumColumn() As DataColumn
            Get
                Return dcSottNum
            End Get
        End Property


        Public ReadOnly Property CodComUffRegColumn() As DataColumn
            Get
                Return dcCodComUffReg
            End Get
        End Property

        Public ReadOnly Property SubCodColumn() As DataColumn
            Get
                Return dcSubCod
            End Get
        End Property

        Public ReadOnly Property ComUffRegColumn() As DataColumn
            Get
                Return dcComUffReg
            End Get
        End Property

        Public ReadOnly Property CodIdContrColumn() As DataColumn
            Get
                Return dcCodIdContr
            End Get
        End Property

        Public ReadOnly Property No30GGColumn() As DataColumn
            Get
                Return dcNo30GG
            End Get
        End Property

        Public ReadOnly Property AnnoPresEstrColumn() As DataColumn
            Get
                Return dcAnnoPresEstr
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

        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked Deleted until their changes are
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row. An index outside 0 to Count - 1 throws, and
        ''' rows marked Deleted are still returned.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As _740_699Row
            Get
                Return CType(MyBase.Rows(index), _740_699Row)
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_699DataTable = CType(MyBase.Clone, _740_699DataTable)

            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, which is why the cast succeeds. The row stays
        ''' detached, outside Rows and unchecked by constraints, until Add_740_699Row is called.
        ''' </summary>
        Public Function New_740_699Row() As _740_699Row
            Return CType(MyBase.NewRow(), _740_699Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. The row leaves the
        ''' collection, and no pending Deleted change is recorded for it.
        ''' </summary>
        Public Sub Remove_740_699Row(row As _740_699Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's checks: a duplicate six-column key throws ConstraintException,
        ''' and a null key column or Sys_NumDic is rejected. A row created by another table is also
        ''' rejected.
        ''' </summary>
        Public Sub Add_740_699Row(row As _740_699Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, including those marked Deleted. Each one is a
        ''' _740_699Row because rows are built by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this override whenever it creates a row, whether through NewRow, loading
        ''' or merging. Every row in this table is therefore a _740_699Row, which makes the casts in
        ''' Item, New_740_699Row and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _740_699Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class so DataTable can create row arrays of this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_699Row)
        End Function

        ''' <summary>
        ''' Pass the values in the primary-key order ChiavePadreDic, ChiavePadreCustom,
        ''' ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc. The method returns Nothing when no
        ''' row matches and throws MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiavePadreMov As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_699Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_699Row)

        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property reads the raw value via Item(column) and passes it, with the column
    ''' name, to a DataRowBase helper. Conversion and DBNull handling are decided in those helpers;
    ''' writes go through SetField.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_699Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached typed table, taken once from Table in the constructor. It is never Nothing for
        ''' rows built through NewRowFromBuilder.
        ''' </summary>
        Private dt740_699 As _740_699DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_699 = CType(Table, _740_699DataTable)
        End Sub

        ''' <summary>
        ''' The getter hands the raw value to GetFieldString. Values written are limited to one
        ''' character by the column's MaxLength.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.FLAGColumn), dt740_699.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.FLAGColumn), value, dt740_699.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.DatVarColumn), dt740_699.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.DatVarColumn), value, dt740_699.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.OraVarColumn), dt740_699.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.OraVarColumn), value, dt740_699.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.FlagEditColumn), dt740_699.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.FlagEditColumn), value, dt740_699.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is the first primary-key column. Changing it on an attached row re-checks
        ''' uniqueness, so a value that duplicates another row's full key throws.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ChiavePadreDicColumn), dt740_699.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ChiavePadreDicColumn), value, dt740_699.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ChiavePadreCustomColumn), dt740_699.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ChiavePadreCustomColumn), value, dt740_699.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also part of the primary key, with the same uniqueness and non-null rules as
        ''' ChiavePadreDic.
        ''' </summary>
        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ChiavePadreMovColumn), dt740_699.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ChiavePadreMovColumn), value, dt740_699.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ChiaveCustomColumn), dt740_699.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ChiaveCustomColumn), value, dt740_699.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ChiaveMovColumn), dt740_699.ChiaveMovColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ChiaveMovColumn), value, dt740_699.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Uses GetFieldShort and SetField(Of Short) to match the Int16 column type.
        ''' </summary>
        Public Property Rigo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_699.RigoColumn), dt740_699.RigoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(MyBase.Item(dt740_699.RigoColumn), value, dt740_699.RigoColumn.ColumnName)
            End Set
        End Property

        Public Property DataEstr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.DataEstrColumn), dt740_699.DataEstrColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.DataEstrColumn), value, dt740_699.DataEstrColumn.ColumnName)
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.SerieColumn), dt740_699.SerieColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.SerieColumn), value, dt740_699.SerieColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as a String limited to 9 characters, so it holds text, not a number.
        ''' </summary>
        Public Property NumEstr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.NumEstrColumn), dt740_699.NumEstrColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.NumEstrColumn), value, dt740_699.NumEstrColumn.ColumnName)
            End Set
        End Property

        Public Property SottNum() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.SottNumColumn), dt740_699.SottNumColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.SottNumColumn), value, dt740_699.SottNumColumn.ColumnName)
            End Set
        End Property

        Public Property CodComUffReg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.CodComUffRegColumn), dt740_699.CodComUffRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.CodComUffRegColumn), value, dt740_699.CodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property SubCod() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.SubCodColumn), dt740_699.SubCodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.SubCodColumn), value, dt740_699.SubCodColumn.ColumnName)
            End Set
        End Property

        Public Property ComUffReg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.ComUffRegColumn), dt740_699.ComUffRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.ComUffRegColumn), value, dt740_699.ComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdContr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.CodIdContrColumn), dt740_699.CodIdContrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.CodIdContrColumn), value, dt740_699.CodIdContrColumn.ColumnName)
            End Set
        End Property

        Public Property No30GG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.No30GGColumn), dt740_699.No30GGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.No30GGColumn), value, dt740_699.No30GGColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoPresEstr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.AnnoPresEstrColumn), dt740_699.AnnoPresEstrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.AnnoPresEstrColumn), value, dt740_699.AnnoPresEstrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the sixth primary-key column, so it takes part in FindByKey and in the
        ''' duplicate check.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_699.Sys_NumArcColumn), dt740_699.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(dt740_699.Sys_NumArcColumn), value, dt740_699.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the auto-increment counter when the row is created. Assigning a value
        ''' replaces the generated one, and no unique constraint covers this column.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_699.Sys_IdentityColumn), dt740_699.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Of Int32)(MyBase.Item(dt740_699.Sys_IdentityColumn), value, dt740_699.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable with no generated value, so set it on every new row before Add_740_699Row.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_699.Sys_NumDicColumn), dt740_699.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Of Int32)(MyBase.Item(dt740_699.Sys_NumDicColumn), value, dt740_699.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class

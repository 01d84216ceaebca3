' Defines a typed ADO.NET DataSet with a single table named "740_224", a nested table class that
' builds and binds its columns, and a nested row class that exposes each column as a typed
' property. A dataset is built in one of two ways. The public constructor builds the schema in
' code through InitClass. The serialization constructor rebuilds it from a stored XmlSchema
' string, then calls InitVars to bind the cached fields. Rows reach their columns only through
' fields cached on the table, so every path that creates or copies a dataset or table ends by
' binding those fields. The five-column primary key, three string keys plus Sys_ProcessId and
' Sys_UserNumber, governs FindByKey and rejects duplicate rows on Add.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset pass through runtime serialization, which the protected
''' constructor below answers. DebuggerStepThrough makes the debugger step over the members of this
''' class instead of into them.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_224
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _740_224 property. InitClass or
    ''' InitVars sets it. It must be refreshed whenever the Tables collection is rebuilt, as after
    ''' Clone, or the property would return a table this dataset no longer holds.
    ''' </summary>
    Private dt740_224 As _740_224DataTable

#Region " DataSet Builder "

    ''' <summary>
    ''' Builds a fresh dataset whose table schema comes entirely from code; the table starts with no
    ''' rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, called by the runtime with the data written when the dataset
    ''' was serialized. It restores the schema first and the row data last, because rows can only be
    ''' placed into tables whose columns already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' Option Strict Off lets the Object returned by GetValue be assigned to a String without
        ' an explicit cast. A null entry takes the else branch below.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (strSchema Is Nothing) Then

            Dim ds As New DataSet()
            ' The schema text is parsed into a scratch dataset, so table, column and constraint
            ' definitions can be read from it before this instance is touched.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before the merge. The merge then finds a table named
            ' "740_224" already present and fills that typed instance, instead of adding a plain
            ' DataTable. The copy constructor passes on only the table name and skips InitClass,
            ' so at this point the table has no columns.
            If Not (ds.Tables("740_224") Is Nothing) Then
                Me.Tables.Add(New _740_224DataTable(ds.Tables("740_224")))
            End If

            ' The name and the constraint-enforcement flag come from the serialized schema, not
            ' from the defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, columns and constraints
            ' found in the scratch schema but absent here are added to the existing tables. The
            ' scratch dataset holds only schema, so no rows move at this step. Any other table in
            ' the schema arrives as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after the merge because only then do the named columns exist. Called any
            ' earlier, it would cache Nothing in every column field.
            Me.InitVars()

        Else
            ' With no schema entry, the layout is rebuilt from code, so the row data read next
            ' must match the columns InitClass defines.
            Me.InitClass()
        End If

        ' DataSet.GetSerializationData reads the row data from the serialization info into the
        ' tables prepared above. It has to stay the last step.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Binds the cached table field, then lets the table bind its own column fields. If no table
    ''' named "740_224" exists, the field becomes Nothing, the table's InitVars is skipped, and the
    ''' _740_224 property returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        ' CType of Nothing yields Nothing. A table with this name that is not a _740_224DataTable
        ' makes the conversion throw InvalidCastException.
        Me.dt740_224 = CType(Me.Tables("740_224"), _740_224DataTable)
        If Not Me.dt740_224 Is Nothing Then Me.dt740_224.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema in code: it sets the name and the enforcement flag, then creates and
    ''' registers the table. The table's parameterless constructor runs its own InitClass, which
    ''' adds all columns and the key constraint, so no column work is needed here. Both the public
    ''' constructor and the deserialization path without a schema string use this.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_224"
        ' With enforcement on, the table's primary-key constraint is checked as each row is added
        ' or changed, rather than when enforcement is switched back on.
        Me.EnforceConstraints = True

        Me.dt740_224 = New _740_224DataTable()
        ' Adding the table to Tables is what makes it take part in merges, serialization and
        ' GetTabellaByType. Setting the cached field alone would not.
        Me.Tables.Add(Me.dt740_224)

    End Sub


#End Region

    ''' <summary>
    ''' Returning False keeps property-based serialization from writing the Tables collection. The
    ''' protected constructor rebuilds the tables from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; InitClass defines no relations, so the collection holds nothing of its
    ''' own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Equals on Type objects matches only the identical
    ''' type, so a table of a derived or base class is not matched. Returns the first match in
    ''' Tables order, or Nothing when nothing matches or Tables is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable

        ' The loop variable is declared as DataTable, so tables of every class, typed or plain,
        ' are compared.
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                ' Under Option Strict Off, the DataTable is converted to DataTableBase implicitly
                ' at run time. A matching table that does not derive from DataTableBase throws
                ' InvalidCastException here.
                Return dt
            End If
        Next
        Return Nothing
    End Function

#Region " Tables definitions "

    ''' <summary>
    ''' Returns the cached field without a lookup in Tables, so it reflects whatever InitClass,
    ''' InitVars or Clone last bound. It is Nothing after a rebuild from a schema that lacks the
    ''' table.
    ''' </summary>
    Public ReadOnly Property _740_224() As _740_224DataTable
        Get
            Return Me.dt740_224
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Copies the schema without rows. The CType relies on MyBase.Clone returning an instance of
    ''' this same class. InitVars then points the copy's cached field at the copy's own table, so
    ''' typed access on the copy never reaches the original's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim NewDataSet As ds740_224 = CType(MyBase.Clone, ds740_224)
        NewDataSet.InitVars()
        Return NewDataSet

    End Function


    ''' <summary>
    ''' Typed table for "740_224". It keeps one cached DataColumn per column and exposes each
    ''' through a read-only property that the row class uses. It makes every row it creates a
    ''' _740_224Row. It implements IEnumerable, so For Each over the table visits its rows directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
        Public Class _740_224DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Columns definitions "
        ''' <summary>
        ''' One cached DataColumn per column, set either when InitClass creates the column or when
        ''' InitVars looks it up by name. Row properties read only these fields, so a new column
        ''' needs a field, a line in InitClass, a line in InitVars, a Column property and a row
        ''' property.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCP1c1 As System.Data.DataColumn
        Private dcCP1c2 As System.Data.DataColumn
        Private dcCP1c3 As System.Data.DataColumn
        Private dcCP1c4 As System.Data.DataColumn
        Private dcCP1c5 As System.Data.DataColumn
        Private dcCP1c5A As System.Data.DataColumn
        Private dcCP2c1 As System.Data.DataColumn
        Private dcCP2c2 As System.Data.DataColumn
        Private dcCP2c3 As System.Data.DataColumn
        Private dcCP2c4 As System.Data.DataColumn
        Private dcCP2c5 As System.Data.DataColumn
        Private dcCP2c5A As System.Data.DataColumn
        Private dcCP3c1 As System.Data.DataColumn
        Private dcCP3c2 As System.Data.DataColumn
        Private dcCP4c1 As System.Data.DataColumn
        Private dcCP4c2 As System.Data.DataColumn
        Private dcCP5c1 As System.Data.DataColumn
        Private dcCP5c2 As System.Data.DataColumn
        Private dcCP6c1 As System.Data.DataColumn
        Private dcCP6c2 As System.Data.DataColumn
        Private dcCP6c3 As System.Data.DataColumn
        Private dcCP6c4 As System.Data.DataColumn
        Private dcCP6c5 As System.Data.DataColumn
        Private dcCP6c6 As System.Data.DataColumn
        Private dcCP6c7 As System.Data.DataColumn
        Private dcCP6c8 As System.Data.DataColumn
        Private dcCP7c1 As System.Data.DataColumn
        Private dcCP7c2 As System.Data.DataColumn
        Private dcCP7c3 As System.Data.DataColumn
        Private dcCP7c4 As System.Data.DataColumn
        Private dcCP7c5 As System.Data.DataColumn
        Private dcCP7c6 As System.Data.DataColumn
        Private dcCP8c1 As System.Data.DataColumn
        Private dcCP8c2 As System.Data.DataColumn
        Private dcCP8c3 As System.Data.DataColumn
        Private dcCP8c4 As System.Data.DataColumn
        Private dcCP9c1 As System.Data.DataColumn
        Private dcCP9c2 As System.Data.DataColumn
        Private dcCP9c3 As System.Data.DataColumn
        Private dcCP9c4 As System.Data.DataColumn
        Private dcCP10_ReddPerd_RF As System.Data.DataColumn
        Private dcCP10_ReddPerd_RG As System.Data.DataColumn
        Private dcCP10_ReddPerd_RE As System.Data.DataColumn
        Private dcCP10_Redd_RH As System.Data.DataColumn
        Private dcCP10_ReddCompl As System.Data.DataColumn
        Private dcCP11c1 As System.Data.DataColumn
        Private dcCP11c2 As System.Data.DataColumn
        Private dcCP11c3 As System.Data.DataColumn
        Private dcCP12c1 As System.Data.DataColumn
        Private dcCP12c2 As System.Data.DataColumn
        Private dcCP12c3 As System.Data.DataColumn
        ''' <summary>
        ''' Declared after the CP12 fields and also added after them in InitClass. Its ordinal
        ''' therefore comes after CP12c3, not beside the other CP10 columns, and code that reads
        ''' columns by position sees that order.
        ''' </summary>
        Private dcCP10_Redd_LavAut_RH As System.Data.DataColumn
        ''' <summary>
        ''' Sys_Identity is an auto-increment counter outside the key. Sys_ProcessId and
        ''' Sys_UserNumber are the last two parts of the primary key.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn
#End Region

        ''' <summary>
        ''' Builds a table with its full schema through InitClass, then sets the DataTableBase
        ''' properties kept for this table. Friend, so only code in this assembly, such as the
        ''' dataset's InitClass, can construct it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_224")
            Me.InitClass()
            ' These four properties and ProgramNs are repeated word for word in the copy
            ' constructor below. The two must stay identical, or a deserialized table would carry
            ' different settings from one built in code.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the deserialization constructor. It takes only the source table's name and does
        ''' not call InitClass, so the table has no columns until the dataset's Merge adds them and
        ''' InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Binds every cached column field by name after the columns were created elsewhere, for
        ''' example by Merge or by DataTable.Clone. DataColumnCollection returns Nothing for an
        ''' unknown name. A column missing from the schema therefore leaves its field Nothing, and
        ''' the failure surfaces later, when the matching row property is read or written.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCP1c1 = MyBase.Columns("CP1c1")
            Me.dcCP1c2 = MyBase.Columns("CP1c2")
            Me.dcCP1c3 = MyBase.Columns("CP1c3")
            Me.dcCP1c4 = MyBase.Columns("CP1c4")
            Me.dcCP1c5 = MyBase.Columns("CP1c5")
            Me.dcCP1c5A = MyBase.Columns("CP1c5A")
            Me.dcCP2c1 = MyBase.Columns("CP2c1")
            Me.dcCP2c2 = MyBase.Columns("CP2c2")
            Me.dcCP2c3 = MyBase.Columns("CP2c3")
            Me.dcCP2c4 = MyBase.Columns("CP2c4")
            Me.dcCP2c5 = MyBase.Columns("CP2c5")
            Me.dcCP2c5A = MyBase.Columns("CP2c5A")
            Me.dcCP3c1 = MyBase.Columns("CP3c1")
            Me.dcCP3c2 = MyBase.Columns("CP3c2")
            Me.dcCP4c1 = MyBase.Columns("CP4c1")
            Me.dcCP4c2 = MyBase.Columns("CP4c2")
            Me.dcCP5c1 = MyBase.Columns("CP5c1")
            Me.dcCP5c2 = MyBase.Columns("CP5c2")
            Me.dcCP6c1 = MyBase.Columns("CP6c1")
            Me.dcCP6c2 = MyBase.Columns("CP6c2")
            Me.dcCP6c3 = MyBase.Columns("CP6c3")
            Me.dcCP6c4 = MyBase.Columns("CP6c4")
            Me.dcCP6c5 = MyBase.Columns("CP6c5")
            Me.dcCP6c6 = MyBase.Columns("CP6c6")
            Me.dcCP6c7 = MyBase.Columns("CP6c7")
            Me.dcCP6c8 = MyBase.Columns("CP6c8")
            Me.dcCP7c1 = MyBase.Columns("CP7c1")
            Me.dcCP7c2 = MyBase.Columns("CP7c2")
            Me.dcCP7c3 = MyBase.Columns("CP7c3")
            Me.dcCP7c4 = MyBase.Columns("CP7c4")
            Me.dcCP7c5 = MyBase.Columns("CP7c5")
            Me.dcCP7c6 = MyBase.Columns("CP7c6")
            Me.dcCP8c1 = MyBase.Columns("CP8c1")
            Me.dcCP8c2 = MyBase.Columns("CP8c2")
            Me.dcCP8c3 = MyBase.Columns("CP8c3")
            Me.dcCP8c4 = MyBase.Columns("CP8c4")
            Me.dcCP9c1 = MyBase.Columns("CP9c1")
            Me.dcCP9c2 = MyBase.Columns("CP9c2")
            Me.dcCP9c3 = MyBase.Columns("CP9c3")
            Me.dcCP9c4 = MyBase.Columns("CP9c4")
            Me.dcCP10_ReddPerd_RF = MyBase.Columns("CP10_ReddPerd_RF")
            Me.dcCP10_ReddPerd_RG = MyBase.Columns("CP10_ReddPerd_RG")
            Me.dcCP10_ReddPerd_RE = MyBase.Columns("CP10_ReddPerd_RE")
            Me.dcCP10_Redd_RH = MyBase.Columns("CP10_Redd_RH")
            Me.dcCP10_ReddCompl = MyBase.Columns("CP10_ReddCompl")
            Me.dcCP11c1 = MyBase.Columns("CP11c1")
            Me.dcCP11c2 = MyBase.Columns("CP11c2")
            Me.dcCP11c3 = MyBase.Columns("CP11c3")
            Me.dcCP12c1 = MyBase.Columns("CP12c1")
            Me.dcCP12c2 = MyBase.Columns("CP12c2")
            Me.dcCP12c3 = MyBase.Columns("CP12c3")
            ' Lookup is by name, so this column's late position in the column order does not
            ' matter here, unlike in InitClass.
            Me.dcCP10_Redd_LavAut_RH = MyBase.Columns("CP10_Redd_LavAut_RH")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, which sets their ordinals, caches each in its
        ''' field, and then adds the composite key constraint. Called only from the parameterless
        ''' constructor.
        ''' </summary>
        Private Sub InitClass()


            ' Every column uses MappingType.Element, so XML written from the table stores each
            ' value in a child element rather than an attribute.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET checks MaxLength on a String column when a value is stored. With a limit of
            ' one character, storing "AB" throws an ArgumentException rather than truncating the
            ' value.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only a marker; ADO.NET does not read it when building
            ' keys. It tags the three string key columns, while the real primary key added at the
            ' end of InitClass also includes Sys_ProcessId and Sys_UserNumber.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' Int64 columns back the Long row properties. Those properties read the column through
            ' GetFieldlong instead of casting the stored object directly.
            Me.dcCP1c1 = New System.Data.DataColumn("CP1c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c1)
            Me.dcCP1c2 = New System.Data.DataColumn("CP1c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c2)
            Me.dcCP1c3 = New System.Data.DataColumn("CP1c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c3)
            ' CP1c4 and, further down, CP2c4 are the only Decimal columns. Their row properties
            ' use GetFieldDec, so changing either column's type also means changing its accessor
            ' calls.
            Me.dcCP1c4 = New System.Data.DataColumn("CP1c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c4)
            Me.dcCP1c5 = New System.Data.DataColumn("CP1c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c5)
            Me.dcCP1c5A = New System.Data.DataColumn("CP1c5A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP1c5A)
            Me.dcCP2c1 = New System.Data.DataColumn("CP2c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c1)
            Me.dcCP2c2 = New System.Data.DataColumn("CP2c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c2)
            Me.dcCP2c3 = New System.Data.DataColumn("CP2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c3)
            Me.dcCP2c4 = New System.Data.DataColumn("CP2c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c4)
            Me.dcCP2c5 = New System.Data.DataColumn("CP2c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c5)
            Me.dcCP2c5A = New System.Data.DataColumn("CP2c5A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP2c5A)
            ' CP3c1, CP4c1 and CP5c1 share an 11-character limit. Storing a 12-character value
            ' raises an ArgumentException.
            Me.dcCP3c1 = New System.Data.DataColumn("CP3c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP3c1.MaxLength = 11
            MyBase.Columns.Add(Me.dcCP3c1)
            Me.dcCP3c2 = New System.Data.DataColumn("CP3c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP3c2)
            Me.dcCP4c1 = New System.Data.DataColumn("CP4c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP4c1.MaxLength = 11
            MyBase.Columns.Add(Me.dcCP4c1)
            Me.dcCP4c2 = New System.Data.DataColumn("CP4c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP4c2)
            Me.dcCP5c1 = New System.Data.DataColumn("CP5c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP5c1.MaxLength = 11
            MyBase.Columns.Add(Me.dcCP5c1)
            Me.dcCP5c2 = New System.Data.DataColumn("CP5c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP5c2)
            Me.dcCP6c1 = New System.Data.DataColumn("CP6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c1)
            Me.dcCP6c2 = New System.Data.DataColumn("CP6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c2)
            Me.dcCP6c3 = New System.Data.DataColumn("CP6c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c3)
            Me.dcCP6c4 = New System.Data.DataColumn("CP6c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c4)
            Me.dcCP6c5 = New System.Data.DataColumn("CP6c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c5)
            Me.dcCP6c6 = New System.Data.DataColumn("CP6c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c6)
            Me.dcCP6c7 = New System.Data.DataColumn("CP6c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c7)
            Me.dcCP6c8 = New System.Data.DataColumn("CP6c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP6c8)
            Me.dcCP7c1 = New System.Data.DataColumn("CP7c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c1)
            Me.dcCP7c2 = New System.Data.DataColumn("CP7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c2)
            Me.dcCP7c3 = New System.Data.DataColumn("CP7c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c3)
            Me.dcCP7c4 = New System.Data.DataColumn("CP7c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c4)
            Me.dcCP7c5 = New System.Data.DataColumn("CP7c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c5)
            Me.dcCP7c6 = New System.Data.DataColumn("CP7c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP7c6)
            Me.dcCP8c1 = New System.Data.DataColumn("CP8c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP8c1)
            Me.dcCP8c2 = New System.Data.DataColumn("CP8c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP8c2)
            Me.dcCP8c3 = New System.Data.DataColumn("CP8c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP8c3)
            Me.dcCP8c4 = New System.Data.DataColumn("CP8c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP8c4)
            Me.dcCP9c1 = New System.Data.DataColumn("CP9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP9c1)
            Me.dcCP9c2 = New System.Data.DataColumn("CP9c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP9c2)
            Me.dcCP9c3 = New System.Data.DataColumn("CP9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP9c3)
            Me.dcCP9c4 = New System.Data.DataColumn("CP9c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP9c4)
            Me.dcCP10_ReddPerd_RF = New System.Data.DataColumn("CP10_ReddPerd_RF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_ReddPerd_RF)
            Me.dcCP10_ReddPerd_RG = New System.Data.DataColumn("CP10_ReddPerd_RG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_ReddPerd_RG)
            Me.dcCP10_ReddPerd_RE = New System.Data.DataColumn("CP10_ReddPerd_RE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_ReddPerd_RE)
            Me.dcCP10_Redd_RH = New System.Data.DataColumn("CP10_Redd_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_Redd_RH)
            Me.dcCP10_ReddCompl = New System.Data.DataColumn("CP10_ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_ReddCompl)
            ' Int16 columns, read through GetFieldShort. Unlike the Int64 and Decimal columns,
            ' their row properties have no bolNegative overload.
            Me.dcCP11c1 = New System.Data.DataColumn("CP11c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP11c1)
            Me.dcCP11c2 = New System.Data.DataColumn("CP11c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP11c2)
            ' CP11c3 and CP12c3 both hold strings of at most 8 characters; a 9-character value is
            ' rejected when stored.
            Me.dcCP11c3 = New System.Data.DataColumn("CP11c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP11c3.MaxLength = 8
            MyBase.Columns.Add(Me.dcCP11c3)
            Me.dcCP12c1 = New System.Data.DataColumn("CP12c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP12c1)
            Me.dcCP12c2 = New System.Data.DataColumn("CP12c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP12c2)
            Me.dcCP12c3 = New System.Data.DataColumn("CP12c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCP12c3.MaxLength = 8
            MyBase.Columns.Add(Me.dcCP12c3)
            Me.dcCP10_Redd_LavAut_RH = New System.Data.DataColumn("CP10_Redd_LavAut_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCP10_Redd_LavAut_RH)
            ' Non-null Int32 auto-increment column. With seed 1 and step 1, rows created in a
            ' fresh table get 1, 2, 3 and so on. It is not part of the primary key, so two rows
            ' that differ only in Sys_Identity still collide on the key.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)

            ' Unique constraint flagged as primary key over five columns, in this order: the three
            ' string keys, Sys_ProcessId, Sys_UserNumber. FindByKey must pass its values in the
            ' same order. As primary-key columns, they no longer accept DBNull. For example, keys
            ' ("A","B","C",1,1) and ("A","B","C",2,1) can coexist, but a second ("A","B","C",1,1)
            ' raises a ConstraintException while enforcement is on. It must follow the Columns.Add
            ' calls, because a constraint can only reference columns already in the table.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_224", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        ''' <summary>
        ''' The Column properties return the cached fields without any lookup. Each returns Nothing
        ''' if InitVars ran against a schema that lacks that column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CP1c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP1c1
            End Get
        End Property

        Public ReadOnly Property CP1c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP1c2
            End Get
        End Property

        Public ReadOnly Property CP1c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP1c3
            End Get
        End Property

        Public ReadOnly Property CP1c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP1c4
            End Get
        End Property

        Public ReadOnly Property CP1c5Column() As System.Data.DataColumn
            Get
                Return Me.dcCP1c5
            End Get
        End Property

        Public ReadOnly Property CP1c5AColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP1c5A
            End Get
        End Property

        Public ReadOnly Property CP2c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP2c1
            End Get
        End Property

        Public ReadOnly Property CP2c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP2c2
            End Get
        End Property

        Public ReadOnly Property CP2c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP2c3
            End Get
        End Property

        Public ReadOnly Property CP2c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP2c4
            End Get
        End Property

        Public ReadOnly Property CP2c5Column() As System.Data.DataColumn
            Get
                Return Me.dcCP2c5
            End Get
        End Property

        Public ReadOnly Property CP2c5AColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP2c5A
            End Get
        End Property

        Public ReadOnly Property CP3c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP3c1
            End Get
        End Property

        Public ReadOnly Property CP3c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP3c2
            End Get
        End Property

        Public ReadOnly Property CP4c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP4c1
            End Get
        End Property

        Public ReadOnly Property CP4c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP4c2
            End Get
        End Property

        Public ReadOnly Property CP5c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP5c1
            End Get
        End Property

        Public ReadOnly Property CP5c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP5c2
            End Get
        End Property

        Public ReadOnly Property CP6c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c1
            End Get
        End Property

        Public ReadOnly Property CP6c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c2
            End Get
        End Property

        Public ReadOnly Property CP6c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c3
            End Get
        End Property

        Public ReadOnly Property CP6c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c4
            End Get
        End Property

        Public ReadOnly Property CP6c5Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c5
            End Get
        End Property

        Public ReadOnly Property CP6c6Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c6
            End Get
        End Property

        Public ReadOnly Property CP6c7Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c7
            End Get
        End Property

        Public ReadOnly Property CP6c8Column() As System.Data.DataColumn
            Get
                Return Me.dcCP6c8
            End Get
        End Property

        Public ReadOnly Property CP7c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c1
            End Get
        End Property

        Public ReadOnly Property CP7c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c2
            End Get
        End Property

        Public ReadOnly Property CP7c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c3
            End Get
        End Property

        Public ReadOnly Property CP7c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c4
            End Get
        End Property

        Public ReadOnly Property CP7c5Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c5
            End Get
        End Property

        Public ReadOnly Property CP7c6Column() As System.Data.DataColumn
            Get
                Return Me.dcCP7c6
            End Get
        End Property

        Public ReadOnly Property CP8c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP8c1
            End Get
        End Property

        Public ReadOnly Property CP8c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP8c2
            End Get
        End Property

        Public ReadOnly Property CP8c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP8c3
            End Get
        End Property

        Public ReadOnly Property CP8c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP8c4
            End Get
        End Property

        Public ReadOnly Property CP9c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP9c1
            End Get
        End Property

        Public ReadOnly Property CP9c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP9c2
            End Get
        End Property

        Public ReadOnly Property CP9c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP9c3
            End Get
        End Property

        Public ReadOnly Property CP9c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCP9c4
            End Get
        End Property

        Public ReadOnly Property CP10_ReddPerd_RFColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_ReddPerd_RF
            End Get
        End Property

        Public ReadOnly Property CP10_ReddPerd_RGColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_ReddPerd_RG
            End Get
        End Property

        Public ReadOnly Property CP10_ReddPerd_REColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_ReddPerd_RE
            End Get
        End Property

        Public ReadOnly Property CP10_Redd_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_Redd_RH
            End Get
        End Property

        Public ReadOnly Property CP10_ReddComplColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_ReddCompl
            End Get
        End Property

        Public ReadOnly Property CP11c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP11c1
            End Get
        End Property

        Public ReadOnly Property CP11c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP11c2
            End Get
        End Property

        Public ReadOnly Property CP11c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP11c3
            End Get
        End Property

        Public ReadOnly Property CP12c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCP12c1
            End Get
        End Property

        Public ReadOnly Property CP12c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCP12c2
            End Get
        End Property

        Public ReadOnly Property CP12c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCP12c3
            End Get
        End Property

        Public ReadOnly Property CP10_Redd_LavAut_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcCP10_Redd_LavAut_RH
            End Get
        End Property

        ''' <summary>
        ''' Returns the auto-increment column; the values ADO.NET assigns to it are independent of
        ''' the primary key.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that AcceptChanges has not yet
        ''' removed. It can therefore exceed the number of rows a default DataView shows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer by zero-based position. The cast holds because NewRowFromBuilder makes
        ''' every row a _740_224Row. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_224Row
            Get
                Return CType(MyBase.Rows(index), _740_224Row)
            End Get
        End Property

#Region " TableNewRow "

        ''' <summary>
        ''' DataTable.Clone copies the structure but not the rows. InitVars then binds the copy's
        ''' column fields by name to the copy's own columns, so row properties on the copy read its
        ''' columns and not the original's.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable

            Dim NewT As _740_224DataTable = CType(MyBase.Clone, _740_224DataTable)
            NewT.InitVars()
            Return NewT

        End Function

        ''' <summary>
        ''' Creates a detached row with this table's schema; the cast holds because
        ''' NewRowFromBuilder returns a _740_224Row. The row is not in the table and is not checked
        ''' against the primary key until it is passed to Add_740_224Row.
        ''' </summary>
        Public Function New_740_224Row() As _740_224Row

            Return CType(Me.NewRow, _740_224Row)

        End Function

        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once instead of marking it Deleted. The
        ''' row becomes Detached, and no pending deletion remains for saving code to find.
        ''' </summary>
        Public Sub Remove_740_224Row(ByVal row As _740_224Row)

            MyBase.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Appends the row and applies the table's constraints. A row whose five key values match
        ''' an existing row, or that holds DBNull in a key column, raises an exception and is not
        ''' added.
        ''' </summary>
        Public Sub Add_740_224Row(ByVal row As _740_224Row)

            MyBase.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Yields the rows of Rows as Object values, which For Each can convert to _740_224Row
        ''' because every row here has that type. Adding or removing rows during the loop
        ''' invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator

            Return MyBase.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row the table creates, whether through NewRow, loading or
        ''' merging. This is what guarantees the casts in Item, New_740_224Row and FindByKey.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_224Row(builder)

        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use when it builds typed row arrays, for example for
        ''' Select. It must name the same class that NewRowFromBuilder returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_224Row)

        End Function

        ''' <summary>
        ''' Looks up a row through the primary-key index, with arguments in key column order.
        ''' Returns Nothing when no row matches. String matching follows the table's CaseSensitive
        ''' setting, which defaults to False, so "ab" and "AB" find the same row.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_224Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_224Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one column of this row through the DataRowBase
    ''' helpers, passing the current raw value, the new value when setting, and the column name.
    ''' Long and Decimal properties also have a read-only overload that takes bolNegative; the plain
    ''' getter passes False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_224Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table cached once at construction, so property access avoids a cast on every
        ''' call. It stays valid because a DataRow belongs to the table that created it for its
        ''' whole life.
        ''' </summary>
        Private dt740_224 As _740_224DataTable

        ''' <summary>
        ''' Called from NewRowFromBuilder with the builder that ADO.NET supplies. Me.Table is
        ''' already set after MyBase.New, and the cast holds because that builder comes from a
        ''' _740_224DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_224 = CType(Me.Table, _740_224DataTable)
        End Sub


        ''' <summary>
        ''' String getters pass the raw value, which is DBNull when the field is empty, to
        ''' GetFieldString along with the column name. Whatever SetField stores is subject to this
        ''' column's one-character limit.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.FLAGColumn), Me.dt740_224.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.FLAGColumn), Value, Me.dt740_224.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First part of the key. When a new value is stored on a row already in the table, the
        ''' five-column primary key is checked again, and a clash with another row is refused.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.ChiavePadreColumn), Me.dt740_224.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.ChiavePadreColumn), Value, Me.dt740_224.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.ChiaveCustomColumn), Me.dt740_224.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.ChiaveCustomColumn), Value, Me.dt740_224.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.ChiaveMovColumn), Me.dt740_224.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.ChiaveMovColumn), Value, Me.dt740_224.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long properties pass False for bolNegative. The overload below lets a caller pass True
        ''' instead, and GetFieldlong applies the flag.
        ''' </summary>
        Public Property CP1c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c1Column), Me.dt740_224.CP1c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP1c1Column), Value, Me.dt740_224.CP1c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this read-only overload apart from the read-write property by its argument, so
        ''' row.CP1c1(True) selects this overload and row.CP1c1 selects the one above.
        ''' </summary>
        Public ReadOnly Property CP1c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c1Column), Me.dt740_224.CP1c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c2Column), Me.dt740_224.CP1c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP1c2Column), Value, Me.dt740_224.CP1c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c2Column), Me.dt740_224.CP1c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c3Column), Me.dt740_224.CP1c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP1c3Column), Value, Me.dt740_224.CP1c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c3Column), Me.dt740_224.CP1c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal version of the same pattern, read through GetFieldDec against the Decimal CP1c4
        ''' column.
        ''' </summary>
        Public Property CP1c4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_224.CP1c4Column), Me.dt740_224.CP1c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_224.CP1c4Column), Value, Me.dt740_224.CP1c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_224.CP1c4Column), Me.dt740_224.CP1c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c5Column), Me.dt740_224.CP1c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP1c5Column), Value, Me.dt740_224.CP1c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c5Column), Me.dt740_224.CP1c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP1c5A() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c5AColumn), Me.dt740_224.CP1c5AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP1c5AColumn), Value, Me.dt740_224.CP1c5AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP1c5A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP1c5AColumn), Me.dt740_224.CP1c5AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c1Column), Me.dt740_224.CP2c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP2c1Column), Value, Me.dt740_224.CP2c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c1Column), Me.dt740_224.CP2c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c2Column), Me.dt740_224.CP2c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP2c2Column), Value, Me.dt740_224.CP2c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c2Column), Me.dt740_224.CP2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c3Column), Me.dt740_224.CP2c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP2c3Column), Value, Me.dt740_224.CP2c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c3Column), Me.dt740_224.CP2c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_224.CP2c4Column), Me.dt740_224.CP2c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_224.CP2c4Column), Value, Me.dt740_224.CP2c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_224.CP2c4Column), Me.dt740_224.CP2c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c5Column), Me.dt740_224.CP2c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP2c5Column), Value, Me.dt740_224.CP2c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c5Column), Me.dt740_224.CP2c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP2c5A() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c5AColumn), Me.dt740_224.CP2c5AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP2c5AColumn), Value, Me.dt740_224.CP2c5AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP2c5A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP2c5AColumn), Me.dt740_224.CP2c5AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CP3c1 is an 11-character String column, so unlike its Int64 neighbour CP3c2 it has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property CP3c1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.CP3c1Column), Me.dt740_224.CP3c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.CP3c1Column), Value, Me.dt740_224.CP3c1Column.ColumnName)
            End Set
        End Property

        Public Property CP3c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP3c2Column), Me.dt740_224.CP3c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP3c2Column), Value, Me.dt740_224.CP3c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP3c2Column), Me.dt740_224.CP3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP4c1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.CP4c1Column), Me.dt740_224.CP4c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.CP4c1Column), Value, Me.dt740_224.CP4c1Column.ColumnName)
            End Set
        End Property

        Public Property CP4c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP4c2Column), Me.dt740_224.CP4c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP4c2Column), Value, Me.dt740_224.CP4c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP4c2Column), Me.dt740_224.CP4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP5c1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.CP5c1Column), Me.dt740_224.CP5c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.CP5c1Column), Value, Me.dt740_224.CP5c1Column.ColumnName)
            End Set
        End Property

        Public Property CP5c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP5c2Column), Me.dt740_224.CP5c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP5c2Column), Value, Me.dt740_224.CP5c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP5c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP5c2Column), Me.dt740_224.CP5c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c1Column), Me.dt740_224.CP6c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c1Column), Value, Me.dt740_224.CP6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c1Column), Me.dt740_224.CP6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c2Column), Me.dt740_224.CP6c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c2Column), Value, Me.dt740_224.CP6c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c2Column), Me.dt740_224.CP6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c3Column), Me.dt740_224.CP6c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c3Column), Value, Me.dt740_224.CP6c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c3Column), Me.dt740_224.CP6c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c4Column), Me.dt740_224.CP6c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c4Column), Value, Me.dt740_224.CP6c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c4Column), Me.dt740_224.CP6c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c5Column), Me.dt740_224.CP6c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c5Column), Value, Me.dt740_224.CP6c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c5Column), Me.dt740_224.CP6c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c6Column), Me.dt740_224.CP6c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c6Column), Value, Me.dt740_224.CP6c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c6Column), Me.dt740_224.CP6c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c7Column), Me.dt740_224.CP6c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c7Column), Value, Me.dt740_224.CP6c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c7Column), Me.dt740_224.CP6c7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP6c8() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c8Column), Me.dt740_224.CP6c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP6c8Column), Value, Me.dt740_224.CP6c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6c8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP6c8Column), Me.dt740_224.CP6c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c1Column), Me.dt740_224.CP7c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c1Column), Value, Me.dt740_224.CP7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c1Column), Me.dt740_224.CP7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c2Column), Me.dt740_224.CP7c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c2Column), Value, Me.dt740_224.CP7c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c2Column), Me.dt740_224.CP7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c3Column), Me.dt740_224.CP7c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c3Column), Value, Me.dt740_224.CP7c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c3Column), Me.dt740_224.CP7c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c4Column), Me.dt740_224.CP7c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c4Column), Value, Me.dt740_224.CP7c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c4Column), Me.dt740_224.CP7c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c5Column), Me.dt740_224.CP7c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c5Column), Value, Me.dt740_224.CP7c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c5Column), Me.dt740_224.CP7c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c6Column), Me.dt740_224.CP7c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP7c6Column), Value, Me.dt740_224.CP7c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP7c6Column), Me.dt740_224.CP7c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP8c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c1Column), Me.dt740_224.CP8c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP8c1Column), Value, Me.dt740_224.CP8c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c1Column), Me.dt740_224.CP8c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP8c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c2Column), Me.dt740_224.CP8c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP8c2Column), Value, Me.dt740_224.CP8c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP8c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c2Column), Me.dt740_224.CP8c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP8c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c3Column), Me.dt740_224.CP8c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP8c3Column), Value, Me.dt740_224.CP8c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP8c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c3Column), Me.dt740_224.CP8c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP8c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c4Column), Me.dt740_224.CP8c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP8c4Column), Value, Me.dt740_224.CP8c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP8c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP8c4Column), Me.dt740_224.CP8c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c1Column), Me.dt740_224.CP9c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP9c1Column), Value, Me.dt740_224.CP9c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c1Column), Me.dt740_224.CP9c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c2Column), Me.dt740_224.CP9c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP9c2Column), Value, Me.dt740_224.CP9c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c2Column), Me.dt740_224.CP9c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c3Column), Me.dt740_224.CP9c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP9c3Column), Value, Me.dt740_224.CP9c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c3Column), Me.dt740_224.CP9c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c4Column), Me.dt740_224.CP9c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP9c4Column), Value, Me.dt740_224.CP9c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP9c4Column), Me.dt740_224.CP9c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP10_ReddPerd_RF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_RFColumn), Me.dt740_224.CP10_ReddPerd_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_ReddPerd_RFColumn), Value, Me.dt740_224.CP10_ReddPerd_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_ReddPerd_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_RFColumn), Me.dt740_224.CP10_ReddPerd_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP10_ReddPerd_RG() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_RGColumn), Me.dt740_224.CP10_ReddPerd_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_ReddPerd_RGColumn), Value, Me.dt740_224.CP10_ReddPerd_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_ReddPerd_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_RGColumn), Me.dt740_224.CP10_ReddPerd_RGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP10_ReddPerd_RE() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_REColumn), Me.dt740_224.CP10_ReddPerd_REColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_ReddPerd_REColumn), Value, Me.dt740_224.CP10_ReddPerd_REColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_ReddPerd_RE(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddPerd_REColumn), Me.dt740_224.CP10_ReddPerd_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP10_Redd_RH() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_Redd_RHColumn), Me.dt740_224.CP10_Redd_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_Redd_RHColumn), Value, Me.dt740_224.CP10_Redd_RHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_Redd_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_Redd_RHColumn), Me.dt740_224.CP10_Redd_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern as the CP10 properties above it, with its own bolNegative overload.
        ''' </summary>
        Public Property CP10_ReddCompl() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddComplColumn), Me.dt740_224.CP10_ReddComplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_ReddComplColumn), Value, Me.dt740_224.CP10_ReddComplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_ReddCompl(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_ReddComplColumn), Me.dt740_224.CP10_ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short properties read through GetFieldShort, which takes no bolNegative flag. The
        ''' setter's Short parameter already limits values to -32768 through 32767.
        ''' </summary>
        Public Property CP11c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_224.CP11c1Column), Me.dt740_224.CP11c1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_224.CP11c1Column), Value, Me.dt740_224.CP11c1Column.ColumnName)
            End Set
        End Property

        Public Property CP11c2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_224.CP11c2Column), Me.dt740_224.CP11c2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_224.CP11c2Column), Value, Me.dt740_224.CP11c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Whatever SetField stores must fit CP11c3's 8-character limit.
        ''' </summary>
        Public Property CP11c3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.CP11c3Column), Me.dt740_224.CP11c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.CP11c3Column), Value, Me.dt740_224.CP11c3Column.ColumnName)
            End Set
        End Property

        Public Property CP12c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_224.CP12c1Column), Me.dt740_224.CP12c1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_224.CP12c1Column), Value, Me.dt740_224.CP12c1Column.ColumnName)
            End Set
        End Property

        Public Property CP12c2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_224.CP12c2Column), Me.dt740_224.CP12c2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_224.CP12c2Column), Value, Me.dt740_224.CP12c2Column.ColumnName)
            End Set
        End Property

        Public Property CP12c3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_224.CP12c3Column), Me.dt740_224.CP12c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_224.CP12c3Column), Value, Me.dt740_224.CP12c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the Long pattern even though its column comes after CP12c3 in column order.
        ''' </summary>
        Public Property CP10_Redd_LavAut_RH() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_Redd_LavAut_RHColumn), Me.dt740_224.CP10_Redd_LavAut_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt740_224.CP10_Redd_LavAut_RHColumn), Value, Me.dt740_224.CP10_Redd_LavAut_RHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP10_Redd_LavAut_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_224.CP10_Redd_LavAut_RHColumn), Me.dt740_224.CP10_Redd_LavAut_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writable even though the column is auto-increment. ADO.NET gives a new row the next
        ''' counter value, and a value set here replaces it. Sys_Identity is not in the key, so the
        ''' table's constraint does not refuse duplicate values here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_224.Sys_IdentityColumn), Me.dt740_224.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_224.Sys_IdentityColumn), Value, Me.dt740_224.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fourth part of the primary key. A new row has DBNull here until this is set, and adding
        ''' it in that state is refused because primary-key columns reject DBNull.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_224.Sys_ProcessIdColumn), Me.dt740_224.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_224.Sys_ProcessIdColumn), Value, Me.dt740_224.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last part of the key, matching FindByKey's final argument. Like Sys_ProcessId, it must
        ''' be set before the row is added.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_224.Sys_UserNumberColumn), Me.dt740_224.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_224.Sys_UserNumberColumn), Value, Me.dt740_224.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

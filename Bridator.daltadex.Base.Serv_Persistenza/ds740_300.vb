Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets instances cross serialization boundaries through the protected constructor
''' below. DebuggerStepThrough makes the debugger step over these members instead of into them.
''' </summary>
<System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_300
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is set by InitClass for a new instance, or by
    ''' InitVars after deserialization or Clone. It stays Nothing if the "740_300" table is not
    ''' present.
    ''' </summary>
    Private dt740_300 As _740_300DataTable

    ''' <summary>
    ''' A new instance always has the table with its full column set, key constraint and fixed
    ''' dataset name.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialized data. info.GetValue throws if no "XmlSchema" entry was
    ''' stored, so the Else branch runs only when the stored value is Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ' The schema is first read into a plain, temporary DataSet. Its table definitions can
            ' then be copied into typed tables instead of into untyped ones.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("740_300") IsNot Nothing Then
                ' The typed table is added before Merge. Merge then matches it by name and adds
                ' the schema's columns to it, instead of creating an untyped DataTable. The typed
                ' table's constructor that takes a DataTable does not create columns, so at this
                ' point the table is empty.
                Tables.Add(New _740_300DataTable(ds.Tables("740_300")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column and constraint from the read schema into
            ' the matching typed table. preserveChanges False lets the incoming state replace the
            ' current one.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because only then do the columns exist to be bound to
            ' the typed fields.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs after the table exists, so any data the base class restores from info has a place
        ' to go.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds the cached table field and that table's column fields by name. Clone and
    ''' deserialization need this because they produce tables without running InitClass. A missing
    ''' table leaves the field Nothing, and its column fields are then not touched.
    ''' </summary>
    Friend Sub InitVars()
        dt740_300 = CType(MyBase.Tables("740_300"), _740_300DataTable)
        If dt740_300 IsNot Nothing Then dt740_300.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema from code. EnforceConstraints True makes the primary-key constraint
    ''' declared in the table's InitClass active from the start.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_300"
        Me.EnforceConstraints = True
        dt740_300 = New _740_300DataTable()
        Tables.Add(dt740_300)
    End Sub

    ''' <summary>
    ''' Returning False tells the component model not to persist the Tables collection as a
    ''' property. The table is always rebuilt by InitClass or by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relations are defined here, and this override keeps the Relations collection out of
    ''' property serialization too.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. The Is test does not match
    ''' subclasses, so GetType(DataTable) finds nothing here. GetType(_740_300DataTable) returns the
    ''' typed table. If no table matches, the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Tables
            If dt.GetType() Is objtype Then
                ' This cast throws InvalidCastException when objtype names a table type that does
                ' not derive from DataTableBase.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. Code that replaces the
    ''' table must therefore call InitVars again.
    ''' </summary>
    Public ReadOnly Property _740_300() As _740_300DataTable
        Get
            Return (dt740_300)
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but not the cached field binding. InitVars points the
    ''' copy's dt740_300 at the copy's own table, so the _740_300 property of the clone does not
    ''' return the original's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_300 = CType(MyBase.Clone, ds740_300)
        cln.InitVars()
        Return cln

    End Function

    ''' <summary>
    ''' Typed table for "740_300". It owns the column definitions and the primary key, and it makes
    ''' the base DataTable create _740_300Row objects. It can be enumerated directly over its rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_300DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed handles to the columns, one for each column. InitClass sets them when it creates
        ''' the columns, and InitVars sets them when it looks existing columns up by name. A handle
        ''' stays Nothing if its column is absent from a rebuilt schema.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcKeyAnnoRifDel As System.Data.DataColumn
        Private dcKeyAnnoRifRif As System.Data.DataColumn
        Private dcRifiuto As System.Data.DataColumn
        Private dcAnnoCampRedd As System.Data.DataColumn
        Private dcAnnoCampReddRif As System.Data.DataColumn
        Private dcCalcProgrNum As System.Data.DataColumn
        Private dcProgrNum As System.Data.DataColumn
        Private dcDatStaDel As System.Data.DataColumn
        Private dcDatFirDel As System.Data.DataColumn
        Private dcReddCompl As System.Data.DataColumn
        Private dcRigoDiff As System.Data.DataColumn
        Private dcNoPres As System.Data.DataColumn
        Private dcFullPathFileAll As System.Data.DataColumn
        Private dcFullPathFileDoc As System.Data.DataColumn
        Private dcTipoDoc As System.Data.DataColumn
        Private dcNumDoc As System.Data.DataColumn
        Private dcDatScaDoc As System.Data.DataColumn
        Private dcDatGen As System.Data.DataColumn
        Private dcPrgForn As System.Data.DataColumn
        Private dcDatAcqEsito As System.Data.DataColumn
        Private dcCodEsito As System.Data.DataColumn
        Private dcDescrEsito As System.Data.DataColumn
        Private dcDatStaRifDel As System.Data.DataColumn
        Private dcDelegaConv As System.Data.DataColumn
        Private dcDocConv As System.Data.DataColumn
        Private dcAnnoCampTot As System.Data.DataColumn
        Private dcDatStaTot As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds a complete table. The base settings below are assigned after InitClass, so they
        ''' are in place once the columns exist.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_300")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only while rebuilding from a schema. It takes the source table's name but creates
        ''' no columns, because Merge adds them afterwards. The base settings must match those in
        ''' the parameterless constructor, so keep the two lists in sync.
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
        ''' Looks up each column by name. The DataColumnCollection indexer returns Nothing for an
        ''' unknown name, so a schema missing a column leaves that field Nothing. Any row property
        ''' that uses that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcKeyAnnoRifDel = MyBase.Columns("KeyAnnoRifDel")
            dcKeyAnnoRifRif = MyBase.Columns("KeyAnnoRifRif")
            dcRifiuto = MyBase.Columns("Rifiuto")
            dcAnnoCampRedd = MyBase.Columns("AnnoCampRedd")
            dcAnnoCampReddRif = MyBase.Columns("AnnoCampReddRif")
            dcCalcProgrNum = MyBase.Columns("CalcProgrNum")
            dcProgrNum = MyBase.Columns("ProgrNum")
            dcDatStaDel = MyBase.Columns("DatStaDel")
            dcDatFirDel = MyBase.Columns("DatFirDel")
            dcReddCompl = MyBase.Columns("ReddCompl")
            dcRigoDiff = MyBase.Columns("RigoDiff")
            dcNoPres = MyBase.Columns("NoPres")
            dcFullPathFileAll = MyBase.Columns("FullPathFileAll")
            dcFullPathFileDoc = MyBase.Columns("FullPathFileDoc")
            dcTipoDoc = MyBase.Columns("TipoDoc")
            dcNumDoc = MyBase.Columns("NumDoc")
            dcDatScaDoc = MyBase.Columns("DatScaDoc")
            dcDatGen = MyBase.Columns("DatGen")
            dcPrgForn = MyBase.Columns("PrgForn")
            dcDatAcqEsito = MyBase.Columns("DatAcqEsito")
            dcCodEsito = MyBase.Columns("CodEsito")
            dcDescrEsito = MyBase.Columns("DescrEsito")
            dcDatStaRifDel = MyBase.Columns("DatStaRifDel")
            dcDelegaConv = MyBase.Columns("DelegaConv")
            dcDocConv = MyBase.Columns("DocConv")
            dcAnnoCampTot = MyBase.Columns("AnnoCampTot")
            dcDatStaTot = MyBase.Columns("DatStaTot")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines every column with MappingType.Element, so each value is written as a child
        ''' element in XML output. A MaxLength on a string column makes ADO.NET reject a longer
        ''' value when it is assigned. For example, "AB" for FLAG, whose limit is 1, throws
        ''' ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata stored on the column. Nothing in this file
            ' reads it. The table's real primary key is set by the constraint at the end of this
            ' method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcKeyAnnoRifDel = New DataColumn("KeyAnnoRifDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyAnnoRifDel.MaxLength = 4
            dcKeyAnnoRifDel.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyAnnoRifDel)
            dcKeyAnnoRifRif = New DataColumn("KeyAnnoRifRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyAnnoRifRif.MaxLength = 4
            dcKeyAnnoRifRif.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyAnnoRifRif)
            dcRifiuto = New DataColumn("Rifiuto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRifiuto.MaxLength = 1
            MyBase.Columns.Add(dcRifiuto)
            dcAnnoCampRedd = New DataColumn("AnnoCampRedd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCampRedd.MaxLength = 4
            MyBase.Columns.Add(dcAnnoCampRedd)
            dcAnnoCampReddRif = New DataColumn("AnnoCampReddRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCampReddRif.MaxLength = 4
            MyBase.Columns.Add(dcAnnoCampReddRif)
            ' A numeric column, so MaxLength does not apply. Its range is the range of Short,
            ' -32768 to 32767.
            dcCalcProgrNum = New DataColumn("CalcProgrNum", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcProgrNum)
            dcProgrNum = New DataColumn("ProgrNum", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProgrNum.MaxLength = 10
            MyBase.Columns.Add(dcProgrNum)
            dcDatStaDel = New DataColumn("DatStaDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatStaDel.MaxLength = 8
            MyBase.Columns.Add(dcDatStaDel)
            dcDatFirDel = New DataColumn("DatFirDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatFirDel.MaxLength = 8
            MyBase.Columns.Add(dcDatFirDel)
            ' ReddCompl and RigoDiff are stored as Long. Their getters below also accept a
            ' bolNegative flag that is passed to the base reader.
            dcReddCompl = New DataColumn("ReddCompl", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddCompl)
            dcRigoDiff = New DataColumn("RigoDiff", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRigoDiff)
            dcNoPres = New DataColumn("NoPres", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoPres.MaxLength = 1
            MyBase.Columns.Add(dcNoPres)
            ' The two path columns allow up to 140 characters. A longer full path is rejected on
            ' assignment.
            dcFullPathFileAll = New DataColumn("FullPathFileAll", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFullPathFileAll.MaxLength = 140
            MyBase.Columns.Add(dcFullPathFileAll)
            dcFullPathFileDoc = New DataColumn("FullPathFileDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFullPathFileDoc.MaxLength = 140
            MyBase.Columns.Add(dcFullPathFileDoc)
            dcTipoDoc = New DataColumn("TipoDoc", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoDoc)
            dcNumDoc = New DataColumn("NumDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumDoc.MaxLength = 40
            MyBase.Columns.Add(dcNumDoc)
            dcDatScaDoc = New DataColumn("DatScaDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatScaDoc.MaxLength = 8
            MyBase.Columns.Add(dcDatScaDoc)
            dcDatGen = New DataColumn("DatGen", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatGen.MaxLength = 8
            MyBase.Columns.Add(dcDatGen)
            dcPrgForn = New DataColumn("PrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPrgForn.MaxLength = 3
            MyBase.Columns.Add(dcPrgForn)
            dcDatAcqEsito = New DataColumn("DatAcqEsito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatAcqEsito.MaxLength = 8
            MyBase.Columns.Add(dcDatAcqEsito)
            dcCodEsito = New DataColumn("CodEsito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodEsito.MaxLength = 3
            MyBase.Columns.Add(dcCodEsito)
            dcDescrEsito = New DataColumn("DescrEsito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrEsito.MaxLength = 20
            MyBase.Columns.Add(dcDescrEsito)
            dcDatStaRifDel = New DataColumn("DatStaRifDel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatStaRifDel.MaxLength = 8
            MyBase.Columns.Add(dcDatStaRifDel)
            dcDelegaConv = New DataColumn("DelegaConv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDelegaConv.MaxLength = 1
            MyBase.Columns.Add(dcDelegaConv)
            dcDocConv = New DataColumn("DocConv", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDocConv.MaxLength = 1
            MyBase.Columns.Add(dcDocConv)
            dcAnnoCampTot = New DataColumn("AnnoCampTot", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoCampTot.MaxLength = 4
            MyBase.Columns.Add(dcAnnoCampTot)
            dcDatStaTot = New DataColumn("DatStaTot", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatStaTot.MaxLength = 8
            MyBase.Columns.Add(dcDatStaTot)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered within this table instance. The first row created gets 1,
            ' the next 2, and so on, because seed and step are both 1. The value is taken when
            ' NewRow builds the row, so a row that is discarded without being added still uses up
            ' a number.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and does not allow nulls. A row must therefore get a value
            ' here before Add_740_300Row, or adding it throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The last argument, True, makes these four columns the table's PrimaryKey, in this
            ' order. ADO.NET then disallows nulls in them and rejects a second row with the same
            ' four values by throwing ConstraintException. FindByKey depends on this key.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_300", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The *Column properties expose the bound DataColumn objects. Row properties use them for
        ''' both the value index and the column name, so they return Nothing until InitClass or
        ''' InitVars has run.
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

        ''' <summary>
        ''' ChiavePadre is the first of the four primary-key columns. It is also one of the five
        ''' columns tagged with the "PK" extended property.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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

        Public ReadOnly Property KeyAnnoRifDelColumn() As DataColumn
            Get
                Return dcKeyAnnoRifDel
            End Get
        End Property

        Public ReadOnly Property KeyAnnoRifRifColumn() As DataColumn
            Get
                Return dcKeyAnnoRifRif
            End Get
        End Property

        Public ReadOnly Property RifiutoColumn() As DataColumn
            Get
                Return dcRifiuto
            End Get
        End Property

        Public ReadOnly Property AnnoCampReddColumn() As DataColumn
            Get
                Return dcAnnoCampRedd
            End Get
        End Property

        Public ReadOnly Property AnnoCampReddRifColumn() As DataColumn
            Get
                Return dcAnnoCampReddRif
            End Get
        End Property

        Public ReadOnly Property CalcProgrNumColumn() As DataColumn
            Get
                Return dcCalcProgrNum
            End Get
        End Property

        Public ReadOnly Property ProgrNumColumn() As DataColumn
            Get
                Return dcProgrNum
            End Get
        End Property

        Public ReadOnly Property DatStaDelColumn() As DataColumn
            Get
                Return dcDatStaDel
            End Get
        End Property

        Public ReadOnly Property DatFirDelColumn() As DataColumn
            Get
                Return dcDatFirDel
            End Get
        End Property

        Public ReadOnly Property ReddComplColumn() As DataColumn
            Get
                Return dcReddCompl
            End Get
        End Property

        Public ReadOnly Property RigoDiffColumn() As DataColumn
            Get
                Return dcRigoDiff
            End Get
        End Property

        Public ReadOnly Property NoPresColumn() As DataColumn
            Get
                Return dcNoPres
            End Get
        End Property

        Public ReadOnly Property FullPathFileAllColumn() As DataColumn
            Get
                Return dcFullPathFileAll
            End Get
        End Property

        Public ReadOnly Property FullPathFileDocColumn() As DataColumn
            Get
                Return dcFullPathFileDoc
            End Get
        End Property

        Public ReadOnly Property TipoDocColumn() As DataColumn
            Get
                Return dcTipoDoc
            End Get
        End Property

        Public ReadOnly Property NumDocColumn() As DataColumn
            Get
                Return dcNumDoc
            End Get
        End Property

        Public ReadOnly Property DatScaDocColumn() As DataColumn
            Get
                Return dcDatScaDoc
            End Get
        End Property

        Public ReadOnly Property DatGenColumn() As DataColumn
            Get
                Return dcDatGen
            End Get
        End Property

        Public ReadOnly Property PrgFornColumn() As DataColumn
            Get
                Return dcPrgForn
            End Get
        End Property

        Public ReadOnly Property DatAcqEsitoColumn() As DataColumn
            Get
                Return dcDatAcqEsito
            End Get
        End Property

        Public ReadOnly Property CodEsitoColumn() As DataColumn
            Get
                Return dcCodEsito
            End Get
        End Property

        Public ReadOnly Property DescrEsitoColumn() As DataColumn
            Get
                Return dcDescrEsito
            End Get
        End Property

        Public ReadOnly Property DatStaRifDelColumn() As DataColumn
            Get
                Return dcDatStaRifDel
            End Get
        End Property

        Public ReadOnly Property DelegaConvColumn() As DataColumn
            Get
                Return dcDelegaConv
            End Get
        End Property

        Public ReadOnly Property DocConvColumn() As DataColumn
            Get
                Return dcDocConv
            End Get
        End Property

        Public ReadOnly Property AnnoCampTotColumn() As DataColumn
            Get
                Return dcAnnoCampTot
            End Get
        End Property

        Public ReadOnly Property DatStaTotColumn() As DataColumn
            Get
                Return dcDatStaTot
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth primary-key column. It is the only key column that is not
        ''' tagged with the "PK" extended property.
        ''' </summary>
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
        ''' Same value as Rows.Count, exposed so callers can iterate with Item without reaching into
        ''' Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns a typed row. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException from the row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_300Row
            Get
                Return CType(Rows(index), _740_300Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the dataset's Clone, this re-binds the column fields on the copy. Without that, the
        ''' clone's row properties would use DataColumn objects that belong to the original table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _740_300DataTable = CType(MyBase.Clone, _740_300DataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' NewRow creates the row through NewRowFromBuilder, so this cast always succeeds. The row
        ''' is detached until it is passed to Add_740_300Row.
        ''' </summary>
        Public Function New_740_300Row() As _740_300Row
            Return CType(Me.NewRow, _740_300Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately. Unlike DataRow.Delete, it
        ''' leaves no Deleted row behind for later change tracking.
        ''' </summary>
        Public Sub Remove_740_300Row(ByVal row As _740_300Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row is when ADO.NET checks the primary-key uniqueness and the non-null
        ''' columns, so that is where such errors appear.
        ''' </summary>
        Public Sub Add_740_300Row(ByVal row As _740_300Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back typed as Object and are
        ''' _740_300Row instances at run time.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overriding this makes every row created by NewRow, Load or Merge a _740_300Row rather
        ''' than a plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_300Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable internals, which create row arrays of this
        ''' type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_300Row)
        End Function

        ''' <summary>
        ''' The values must be given in primary-key order: ChiavePadre, ChiaveCustom, ChiaveMov,
        ''' Sys_NumArc. Returns Nothing when no row matches. Rows.Find throws
        ''' MissingPrimaryKeyException if the table has no primary key, for example a table rebuilt
        ''' from a schema that lacked the constraint.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_300Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_300Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one column of this row through helpers inherited
    ''' from DataRowBase.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_300Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached owning table. The builder sets Table before the constructor body runs, so the
        ''' typed column handles can be reached from here on.
        ''' </summary>
        Private dt740_300 As _740_300DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_300 = CType(Me.Table, _740_300DataTable)
        End Sub

        ''' <summary>
        ''' Every accessor follows the same pattern. The getter passes the current cell value and
        ''' the column name to a typed base reader. The setter passes the cell, the new value and
        ''' the column name to SetField. The MaxLength checks still apply to whatever gets written.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_300.FLAGColumn), dt740_300.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.FLAGColumn), Value, dt740_300.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_300.DatVarColumn), dt740_300.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatVarColumn), Value, dt740_300.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_300.OraVarColumn), dt740_300.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.OraVarColumn), Value, dt740_300.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_300.FlagEditColumn), dt740_300.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.FlagEditColumn), Value, dt740_300.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc form the primary key. Changing one
        ''' of them on a row already in the table must keep the four values unique across rows, or
        ''' ADO.NET raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_300.ChiavePadreColumn), dt740_300.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.ChiavePadreColumn), Value, dt740_300.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_300.ChiaveCustomColumn), dt740_300.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.ChiaveCustomColumn), Value, dt740_300.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_300.ChiaveMovColumn), dt740_300.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.ChiaveMovColumn), Value, dt740_300.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyAnnoRifDel() As String
            Get
                Return GetFieldString(Me(dt740_300.KeyAnnoRifDelColumn), dt740_300.KeyAnnoRifDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.KeyAnnoRifDelColumn), Value, dt740_300.KeyAnnoRifDelColumn.ColumnName)
            End Set
        End Property

        Public Property KeyAnnoRifRif() As String
            Get
                Return GetFieldString(Me(dt740_300.KeyAnnoRifRifColumn), dt740_300.KeyAnnoRifRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.KeyAnnoRifRifColumn), Value, dt740_300.KeyAnnoRifRifColumn.ColumnName)
            End Set
        End Property

        Public Property Rifiuto() As String
            Get
                Return GetFieldString(Me(dt740_300.RifiutoColumn), dt740_300.RifiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.RifiutoColumn), Value, dt740_300.RifiutoColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoCampRedd() As String
            Get
                Return GetFieldString(Me(dt740_300.AnnoCampReddColumn), dt740_300.AnnoCampReddColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Non-empty values must exactly match an entry in the split list: four spaces,
                ' "2025" or "2026". For example, "2026" is found at index 2 and is stored. "2024"
                ' gives -1, so a message box opens and the setter returns, leaving the old value
                ' unchanged and raising no exception. An empty string or Nothing skips the check.
                If Value <> "" AndAlso Array.IndexOf("    |2025|2026".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AnnoCampRedd della tabella 740_300", Value.ToString()))
                    Return
                End If
                SetField(Me(dt740_300.AnnoCampReddColumn), Value, dt740_300.AnnoCampReddColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoCampReddRif() As String
            Get
                Return GetFieldString(Me(dt740_300.AnnoCampReddRifColumn), dt740_300.AnnoCampReddRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same allowed-value check as AnnoCampRedd. A rejected value only shows a message
                ' box, so callers can tell the write did not happen only by reading the property
                ' back.
                If Value <> "" AndAlso Array.IndexOf("    |2025|2026".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AnnoCampReddRif della tabella 740_300", Value.ToString()))
                    Return
                End If
                SetField(Me(dt740_300.AnnoCampReddRifColumn), Value, dt740_300.AnnoCampReddRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcProgrNum is numeric, while ProgrNum just below is a string of up to 10 characters.
        ''' The two are stored independently, and nothing here keeps them in step.
        ''' </summary>
        Public Property CalcProgrNum() As Short
            Get
                Return GetFieldShort(Me(dt740_300.CalcProgrNumColumn), dt740_300.CalcProgrNumColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_300.CalcProgrNumColumn), Value, dt740_300.CalcProgrNumColumn.ColumnName)
            End Set
        End Property

        Public Property ProgrNum() As String
            Get
                Return GetFieldString(Me(dt740_300.ProgrNumColumn), dt740_300.ProgrNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.ProgrNumColumn), Value, dt740_300.ProgrNumColumn.ColumnName)
            End Set
        End Property

        Public Property DatStaDel() As String
            Get
                Return GetFieldString(Me(dt740_300.DatStaDelColumn), dt740_300.DatStaDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatStaDelColumn), Value, dt740_300.DatStaDelColumn.ColumnName)
            End Set
        End Property

        Public Property DatFirDel() As String
            Get
                Return GetFieldString(Me(dt740_300.DatFirDelColumn), dt740_300.DatFirDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatFirDelColumn), Value, dt740_300.DatFirDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form passes False as the base reader's flag. Use the overload below to
        ''' pass True.
        ''' </summary>
        Public Property ReddCompl() As Long
            Get
                Return GetFieldlong(Me(dt740_300.ReddComplColumn), dt740_300.ReddComplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_300.ReddComplColumn), Value, dt740_300.ReddComplColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload of the same column. bolNegative is passed straight to GetFieldlong,
        ''' so the result for a given stored value depends only on that base helper.
        ''' </summary>
        Public ReadOnly Property ReddCompl(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_300.ReddComplColumn), dt740_300.ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RigoDiff() As Long
            Get
                Return GetFieldlong(Me(dt740_300.RigoDiffColumn), dt740_300.RigoDiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_300.RigoDiffColumn), Value, dt740_300.RigoDiffColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of RigoDiff with the same flag forwarding as ReddCompl(bolNegative).
        ''' </summary>
        Public ReadOnly Property RigoDiff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_300.RigoDiffColumn), dt740_300.RigoDiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NoPres() As String
            Get
                Return GetFieldString(Me(dt740_300.NoPresColumn), dt740_300.NoPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.NoPresColumn), Value, dt740_300.NoPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The path is only stored as text, up to 140 characters. This class does not check that
        ''' the file exists.
        ''' </summary>
        Public Property FullPathFileAll() As String
            Get
                Return GetFieldString(Me(dt740_300.FullPathFileAllColumn), dt740_300.FullPathFileAllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.FullPathFileAllColumn), Value, dt740_300.FullPathFileAllColumn.ColumnName)
            End Set
        End Property

        Public Property FullPathFileDoc() As String
            Get
                Return GetFieldString(Me(dt740_300.FullPathFileDocColumn), dt740_300.FullPathFileDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.FullPathFileDocColumn), Value, dt740_300.FullPathFileDocColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDoc() As Short
            Get
                Return GetFieldShort(Me(dt740_300.TipoDocColumn), dt740_300.TipoDocColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on "0|1|2|3|4", not a comparison with each item. A
                ' Short's text can appear there only for 0 through 4, so 3 is stored, while 5, -1
                ' and 12 show the message and leave the field unchanged.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDoc della tabella 740_300", Value.ToString()))
                    Return
                End If
                SetField(Me(dt740_300.TipoDocColumn), Value, dt740_300.TipoDocColumn.ColumnName)
            End Set
        End Property

        Public Property NumDoc() As String
            Get
                Return GetFieldString(Me(dt740_300.NumDocColumn), dt740_300.NumDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.NumDocColumn), Value, dt740_300.NumDocColumn.ColumnName)
            End Set
        End Property

        Public Property DatScaDoc() As String
            Get
                Return GetFieldString(Me(dt740_300.DatScaDocColumn), dt740_300.DatScaDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatScaDocColumn), Value, dt740_300.DatScaDocColumn.ColumnName)
            End Set
        End Property

        Public Property DatGen() As String
            Get
                Return GetFieldString(Me(dt740_300.DatGenColumn), dt740_300.DatGenColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatGenColumn), Value, dt740_300.DatGenColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn() As String
            Get
                Return GetFieldString(Me(dt740_300.PrgFornColumn), dt740_300.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.PrgFornColumn), Value, dt740_300.PrgFornColumn.ColumnName)
            End Set
        End Property

        Public Property DatAcqEsito() As String
            Get
                Return GetFieldString(Me(dt740_300.DatAcqEsitoColumn), dt740_300.DatAcqEsitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatAcqEsitoColumn), Value, dt740_300.DatAcqEsitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEsito (3 characters) and DescrEsito (20 characters) are independent text columns.
        ''' Writing one does not update the other.
        ''' </summary>
        Public Property CodEsito() As String
            Get
                Return GetFieldString(Me(dt740_300.CodEsitoColumn), dt740_300.CodEsitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.CodEsitoColumn), Value, dt740_300.CodEsitoColumn.ColumnName)
            End Set
        End Property

        Public Property DescrEsito() As String
            Get
                Return GetFieldString(Me(dt740_300.DescrEsitoColumn), dt740_300.DescrEsitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DescrEsitoColumn), Value, dt740_300.DescrEsitoColumn.ColumnName)
            End Set
        End Property

        Public Property DatStaRifDel() As String
            Get
                Return GetFieldString(Me(dt740_300.DatStaRifDelColumn), dt740_300.DatStaRifDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatStaRifDelColumn), Value, dt740_300.DatStaRifDelColumn.ColumnName)
            End Set
        End Property

        Public Property DelegaConv() As String
            Get
                Return GetFieldString(Me(dt740_300.DelegaConvColumn), dt740_300.DelegaConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DelegaConvColumn), Value, dt740_300.DelegaConvColumn.ColumnName)
            End Set
        End Property

        Public Property DocConv() As String
            Get
                Return GetFieldString(Me(dt740_300.DocConvColumn), dt740_300.DocConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DocConvColumn), Value, dt740_300.DocConvColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoCampTot() As String
            Get
                Return GetFieldString(Me(dt740_300.AnnoCampTotColumn), dt740_300.AnnoCampTotColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.AnnoCampTotColumn), Value, dt740_300.AnnoCampTotColumn.ColumnName)
            End Set
        End Property

        Public Property DatStaTot() As String
            Get
                Return GetFieldString(Me(dt740_300.DatStaTotColumn), dt740_300.DatStaTotColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.DatStaTotColumn), Value, dt740_300.DatStaTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, and the key column used last by FindByKey.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_300.Sys_NumArcColumn), dt740_300.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_300.Sys_NumArcColumn), Value, dt740_300.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The table normally fills this column when the row is created. Writing it by hand
        ''' replaces that number without adjusting the table's counter, so later rows keep counting
        ''' from the counter's value.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_300.Sys_IdentityColumn), dt740_300.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_300.Sys_IdentityColumn), Value, dt740_300.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on every new row before it is added, because the column disallows nulls and
        ''' has no default value.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt740_300.Sys_NumDicColumn), dt740_300.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_300.Sys_NumDicColumn), Value, dt740_300.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

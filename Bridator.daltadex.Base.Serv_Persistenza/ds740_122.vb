' Defines a typed ADO.NET DataSet holding one table named 740_122. A nested table class builds its
' 42 columns and a nested row class exposes each cell as a typed property. A new instance gets its
' schema from code in InitClass. A deserialized instance rebuilds the schema from an XmlSchema
' string, merges it into an empty typed table, and then calls InitVars so the cached column fields
' point at the merged columns. Rows are made with New_740_122Row, filled through the row
' properties, added with Add_740_122Row (where the five-column key and non-null rules are checked)
' and found with FindByKey.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Marked Serializable, so the runtime can use the protected SerializationInfo constructor below
''' when an instance is deserialized. DebuggerStepThrough makes the debugger step over this class
''' and everything nested in it.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_122
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the only table. InitClass sets it on a fresh build, and InitVars sets it
    ''' after deserialization or cloning. The _740_122 property returns it, so it must be set before
    ''' callers use that property.
    ''' </summary>
    Private dt740_122 As _740_122DataTable

    ''' <summary>
    ''' Fresh construction builds the table and every column from code, not from a schema.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runs when an instance is deserialized. It rebuilds the schema from the XmlSchema entry when
    ''' one is present, and otherwise from code. Only then does it read the serialized content,
    ''' because that content needs the tables to exist first.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' CStr of Nothing yields Nothing, so a null schema entry falls through to the Else branch
        ' and the schema is built by InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is parsed into a scratch DataSet first, so its table, name and constraint
            ' setting can be copied over selectively rather than replacing this instance.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The typed table is added before Merge, so Merge finds an existing table named
            ' 740_122 and fills it. Otherwise Merge would add a plain DataTable, and the cast in
            ' InitVars would reject it. The (DataTable) constructor copies only the name; the
            ' columns come from Merge.
            If Not (ds.Tables("740_122") Is Nothing) Then
                Tables.Add(New _740_122DataTable(ds.Tables("740_122")))
            End If
            ' The name comes from the schema, so a deserialized instance keeps the name it was
            ' saved with.
            DataSetName = ds.DataSetName
            ' The EnforceConstraints value carried in the schema takes the place of the True that
            ' InitClass sets on the fresh path.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this DataSet every column and constraint that is
            ' in the scratch schema but missing here. This is how the empty typed table gets its
            ' columns. The scratch DataSet has no rows, so only schema is merged.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow Merge, because the columns that InitVars binds by name exist only after
            ' the merge.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches once the tables are in place. DataSet.GetSerializationData reads
        ' the serialized content from info into them.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and, through the table's own InitVars, every cached column. It is
    ''' needed whenever Tables was filled outside InitClass, as in deserialization and Clone. If
    ''' there is no table named 740_122, the field becomes Nothing and column binding is skipped. If
    ''' a table of that name is not the typed class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_122 = CType(Tables("740_122"), _740_122DataTable)
        If Not (dt740_122 Is Nothing) Then
            dt740_122.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from code: the DataSet name, constraint checking, and the single typed
    ''' table.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_122"
        ' Turning constraint checking on means the primary key and non-null rules are checked as
        ' rows are added, not deferred.
        Me.EnforceConstraints = True

        ' The table's parameterless constructor builds all columns and the primary key before the
        ' table joins Tables, so the table is complete when added.
        dt740_122 = New _740_122DataTable()
        Tables.Add(dt740_122)

    End Sub

    ''' <summary>
    ''' Returning False tells code that consults this hook not to write the Tables collection out as
    ''' a separate property. The schema travels instead as the XmlSchema entry read by the protected
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. This DataSet defines no
    ''' relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a table of a derived type
    ''' does not match. Example: GetType(_740_122DataTable) returns the one table here, while
    ''' GetType(DataTable) returns Nothing because the table's actual type is the typed subclass.
    ''' When no table matches, Nothing comes back.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dtCurrent As DataTable

        For Each dtCurrent In Tables
            If Equals(dtCurrent.GetType, objtype) Then
                ' The cast throws InvalidCastException if objtype names a type not derived from
                ' DataTableBase while a table of that type is present.
                Return CType(dtCurrent, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Typed access to the table. After deserialization or cloning it is correct only because
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_122() As _740_122DataTable
        Get
            Return dt740_122
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance of this class without rows. InitVars then
    ''' points the clone's cached table and column fields at the clone's own Tables content, so
    ''' _740_122 on the clone returns the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_122 = CType(MyBase.Clone, ds740_122)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed DataTable for 740_122. It owns the column definitions and caches each DataColumn in a
    ''' field, so row properties need no name lookups. It also adds typed row creation, indexing,
    ''' key lookup and, through IEnumerable, For Each over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_122DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column. InitClass sets them when the table builds its own
        ''' schema, and InitVars sets them when the columns came from elsewhere. A field left
        ''' Nothing makes the matching row property fail when used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodTitPos As DataColumn
        Private dcVedIstr As DataColumn
        Private dcCodIndBene As DataColumn
        Private dcDesIndBene As DataColumn
        Private dcCodStaEst As DataColumn
        Private dcDesStaEst As DataColumn
        Private dcQuotaPos As DataColumn
        Private dcCriDetVal As DataColumn
        Private dcValIni As DataColumn
        Private dcValMed As DataColumn
        Private dcValFin As DataColumn
        Private dcValMax As DataColumn
        Private dcGGIVAFE As DataColumn
        Private dcIVAFE As DataColumn
        Private dcMMIVIE As DataColumn
        Private dcIVIE As DataColumn
        Private dcCreImp As DataColumn
        Private dcIVAFEDov As DataColumn
        Private dcDetrazioni As DataColumn
        Private dcIVIEDov As DataColumn
        Private dcQuotaPart As DataColumn
        Private dcSoloMonitoraggio As DataColumn
        Private dcCodFisTit As DataColumn
        Private dcCodFisAltri1 As DataColumn
        Private dcCodFisAltri2 As DataColumn
        Private dcBarCFAltri As DataColumn
        Private dcRegFisPri As DataColumn
        Private dcBarVediIstr As DataColumn
        Private dcIC As DataColumn
        Private dcICDov As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass. It builds the columns and primary key first, then
        ''' assigns the DataTableBase settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_122")
            InitClass()
            ' The same DataTableBase settings are assigned in both constructors, so a table
            ' rebuilt during deserialization carries the same values as one built from code.
            Me.NomeDatabase = "TELROTRO-2025" : Me.YearForDbUnico = "2025" : Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. It takes only the name of the given table and builds
        ''' no columns or constraints; these come from the merged schema, and InitVars binds the
        ''' columns afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025" : Me.YearForDbUnico = "2025" : Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name in Columns and stores it in its field. Columns returns
        ''' Nothing for a name that is absent, so a schema lacking a column leaves that field
        ''' Nothing rather than failing here. It is called after Merge and after Clone, when the
        ''' columns exist but the fields are not yet set.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCalcolo = Columns("Calcolo")
            dcCodTitPos = Columns("CodTitPos")
            dcVedIstr = Columns("VedIstr")
            dcCodIndBene = Columns("CodIndBene")
            dcDesIndBene = Columns("DesIndBene")
            dcCodStaEst = Columns("CodStaEst")
            dcDesStaEst = Columns("DesStaEst")
            dcQuotaPos = Columns("QuotaPos")
            dcCriDetVal = Columns("CriDetVal")
            dcValIni = Columns("ValIni")
            dcValMed = Columns("ValMed")
            dcValFin = Columns("ValFin")
            dcValMax = Columns("ValMax")
            dcGGIVAFE = Columns("GGIVAFE")
            dcIVAFE = Columns("IVAFE")
            dcMMIVIE = Columns("MMIVIE")
            dcIVIE = Columns("IVIE")
            dcCreImp = Columns("CreImp")
            dcIVAFEDov = Columns("IVAFEDov")
            dcDetrazioni = Columns("Detrazioni")
            dcIVIEDov = Columns("IVIEDov")
            dcQuotaPart = Columns("QuotaPart")
            dcSoloMonitoraggio = Columns("SoloMonitoraggio")
            dcCodFisTit = Columns("CodFisTit")
            dcCodFisAltri1 = Columns("CodFisAltri1")
            dcCodFisAltri2 = Columns("CodFisAltri2")
            dcBarCFAltri = Columns("BarCFAltri")
            dcRegFisPri = Columns("RegFisPri")
            dcBarVediIstr = Columns("BarVediIstr")
            dcIC = Columns("IC")
            dcICDov = Columns("ICDov")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds all 42 columns in a fixed order, then the primary-key constraint. Columns get no
        ''' default value, so a new row holds DBNull in each of them except Sys_Identity, which is
        ''' auto-numbered.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataColumn enforces MaxLength on string values. Assigning "AB" to FLAG throws
            ' ArgumentException because the limit is 1. The other string columns work the same way
            ' with their own limits.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is metadata attached to the column; nothing in this class
            ' reads it. The key that Find uses is the constraint at the end of this method, which
            ' also includes Sys_NumArc.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            ' Int16 columns hold -32768 to 32767. For Calcolo, CodTitPos, VedIstr, CriDetVal and
            ' BarVediIstr, the row setters further limit writes to the digits listed in each
            ' setter.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCodTitPos = New DataColumn("CodTitPos", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCodTitPos)
            dcVedIstr = New DataColumn("VedIstr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVedIstr)
            dcCodIndBene = New DataColumn("CodIndBene", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIndBene.MaxLength = 2
            Columns.Add(dcCodIndBene)
            dcDesIndBene = New DataColumn("DesIndBene", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesIndBene.MaxLength = 40
            Columns.Add(dcDesIndBene)
            dcCodStaEst = New DataColumn("CodStaEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodStaEst.MaxLength = 3
            Columns.Add(dcCodStaEst)
            dcDesStaEst = New DataColumn("DesStaEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesStaEst.MaxLength = 24
            Columns.Add(dcDesStaEst)
            ' QuotaPos and QuotaPart are the only Decimal columns, so they alone can hold
            ' fractional values. The Int64 columns below hold whole numbers only.
            dcQuotaPos = New DataColumn("QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPos)
            dcCriDetVal = New DataColumn("CriDetVal", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCriDetVal)
            ' The Int64 columns allow values up to about 9.2 × 10^18. A Long written through
            ' SetField needs no narrowing.
            dcValIni = New DataColumn("ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValIni)
            dcValMed = New DataColumn("ValMed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValMed)
            dcValFin = New DataColumn("ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValFin)
            dcValMax = New DataColumn("ValMax", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValMax)
            dcGGIVAFE = New DataColumn("GGIVAFE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGGIVAFE)
            dcIVAFE = New DataColumn("IVAFE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVAFE)
            dcMMIVIE = New DataColumn("MMIVIE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMMIVIE)
            dcIVIE = New DataColumn("IVIE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVIE)
            dcCreImp = New DataColumn("CreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreImp)
            dcIVAFEDov = New DataColumn("IVAFEDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVAFEDov)
            dcDetrazioni = New DataColumn("Detrazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDetrazioni)
            dcIVIEDov = New DataColumn("IVIEDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVIEDov)
            dcQuotaPart = New DataColumn("QuotaPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPart)
            dcSoloMonitoraggio = New DataColumn("SoloMonitoraggio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoloMonitoraggio.MaxLength = 1
            Columns.Add(dcSoloMonitoraggio)
            dcCodFisTit = New DataColumn("CodFisTit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisTit.MaxLength = 16
            Columns.Add(dcCodFisTit)
            dcCodFisAltri1 = New DataColumn("CodFisAltri1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisAltri1.MaxLength = 16
            Columns.Add(dcCodFisAltri1)
            dcCodFisAltri2 = New DataColumn("CodFisAltri2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisAltri2.MaxLength = 16
            Columns.Add(dcCodFisAltri2)
            dcBarCFAltri = New DataColumn("BarCFAltri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarCFAltri.MaxLength = 1
            Columns.Add(dcBarCFAltri)
            dcRegFisPri = New DataColumn("RegFisPri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegFisPri.MaxLength = 1
            Columns.Add(dcRegFisPri)
            dcBarVediIstr = New DataColumn("BarVediIstr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBarVediIstr)
            dcIC = New DataColumn("IC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIC)
            dcICDov = New DataColumn("ICDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcICDov)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity numbers rows itself. With seed 1 and step 1, the first row made by
            ' NewRow gets 1, the next 2, and so on within this table instance. AllowDBNull False
            ' means it may never be cleared.
            dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and rejects null. It must be set before the row is added,
            ' or Rows.Add throws NoNullAllowedException while constraints are enforced.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The third argument True makes this the table's primary key. That sets AllowDBNull
            ' False on all five columns, makes Rows.Add throw ConstraintException for a second row
            ' with the same five values, and enables Rows.Find in FindByKey. Example: rows equal
            ' in the four Chiave columns but with Sys_NumArc "001" and "002" may coexist.
            ' Comparison follows the table's CaseSensitive setting, false by default, so values
            ' differing only in letter case count as equal.
            Constraints.Add(New UniqueConstraint("Uqc740_122", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' The Column accessors return the cached fields. Row properties go through them, so each
        ''' one returns Nothing until InitClass or InitVars has set its field.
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
        ''' Key column. FindByKey expects its values in constraint order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc.
        ''' </summary>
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodTitPosColumn() As DataColumn
            Get
                Return dcCodTitPos
            End Get
        End Property

        Public ReadOnly Property VedIstrColumn() As DataColumn
            Get
                Return dcVedIstr
            End Get
        End Property

        Public ReadOnly Property CodIndBeneColumn() As DataColumn
            Get
                Return dcCodIndBene
            End Get
        End Property

        Public ReadOnly Property DesIndBeneColumn() As DataColumn
            Get
                Return dcDesIndBene
            End Get
        End Property

        Public ReadOnly Property CodStaEstColumn() As DataColumn
            Get
                Return dcCodStaEst
            End Get
        End Property

        Public ReadOnly Property DesStaEstColumn() As DataColumn
            Get
                Return dcDesStaEst
            End Get
        End Property

        Public ReadOnly Property QuotaPosColumn() As DataColumn
            Get
                Return dcQuotaPos
            End Get
        End Property

        Public ReadOnly Property CriDetValColumn() As DataColumn
            Get
                Return dcCriDetVal
            End Get
        End Property

        Public ReadOnly Property ValIniColumn() As DataColumn
            Get
                Return dcValIni
            End Get
        End Property

        Public ReadOnly Property ValMedColumn() As DataColumn
            Get
                Return dcValMed
            End Get
        End Property

        Public ReadOnly Property ValFinColumn() As DataColumn
            Get
                Return dcValFin
            End Get
        End Property

        Public ReadOnly Property ValMaxColumn() As DataColumn
            Get
                Return dcValMax
            End Get
        End Property

        Public ReadOnly Property GGIVAFEColumn() As DataColumn
            Get
                Return dcGGIVAFE
            End Get
        End Property

        Public ReadOnly Property IVAFEColumn() As DataColumn
            Get
                Return dcIVAFE
            End Get
        End Property

        Public ReadOnly Property MMIVIEColumn() As DataColumn
            Get
                Return dcMMIVIE
            End Get
        End Property

        Public ReadOnly Property IVIEColumn() As DataColumn
            Get
                Return dcIVIE
            End Get
        End Property

        Public ReadOnly Property CreImpColumn() As DataColumn
            Get
                Return dcCreImp
            End Get
        End Property

        Public ReadOnly Property IVAFEDovColumn() As DataColumn
            Get
                Return dcIVAFEDov
            End Get
        End Property

        Public ReadOnly Property DetrazioniColumn() As DataColumn
            Get
                Return dcDetrazioni
            End Get
        End Property

        Public ReadOnly Property IVIEDovColumn() As DataColumn
            Get
                Return dcIVIEDov
            End Get
        End Property

        Public ReadOnly Property QuotaPartColumn() As DataColumn
            Get
                Return dcQuotaPart
            End Get
        End Property

        Public ReadOnly Property SoloMonitoraggioColumn() As DataColumn
            Get
                Return dcSoloMonitoraggio
            End Get
        End Property

        Public ReadOnly Property CodFisTitColumn() As DataColumn
            Get
                Return dcCodFisTit
            End Get
        End Property

        Public ReadOnly Property CodFisAltri1Column() As DataColumn
            Get
                Return dcCodFisAltri1
            End Get
        End Property

        Public ReadOnly Property CodFisAltri2Column() As DataColumn
            Get
                Return dcCodFisAltri2
            End Get
        End Property

        Public ReadOnly Property BarCFAltriColumn() As DataColumn
            Get
                Return dcBarCFAltri
            End Get
        End Property

        Public ReadOnly Property RegFisPriColumn() As DataColumn
            Get
                Return dcRegFisPri
            End Get
        End Property

        Public ReadOnly Property BarVediIstrColumn() As DataColumn
            Get
                Return dcBarVediIstr
            End Get
        End Property

        Public ReadOnly Property ICColumn() As DataColumn
            Get
                Return dcIC
            End Get
        End Property

        Public ReadOnly Property ICDovColumn() As DataColumn
            Get
                Return dcICDov
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' The auto-increment column. Changing its seed or step through this column affects only
        ''' rows created afterwards.
        ''' </summary>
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
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them. A row taken
        ''' out with Remove_740_122Row leaves the count at once.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) gives the first row already cast to the typed class. An
        ''' index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_122Row
            Get
                Return CType(Rows(index), _740_122Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the columns and constraints but not the rows. InitVars then rebinds
        ''' the clone's cached fields to its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_122DataTable = CType(MyBase.Clone, _740_122DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the result is a _740_122Row in Detached state.
        ''' Sys_Identity already holds its next auto-increment value. Until Add_740_122Row, the row
        ''' is not in Rows, and Count, the indexer and FindByKey do not see it.
        ''' </summary>
        Public Function New_740_122Row() As _740_122Row
            Return CType(NewRow, _740_122Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely, the same as Delete followed by AcceptChanges on
        ''' that row. No deleted-row record remains for a later update to act on.
        ''' </summary>
        Public Sub Remove_740_122Row(ByVal row As _740_122Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The checks run here: a null Sys_NumDic or key column, or a duplicate of the five key
        ''' values, makes Rows.Add throw and leaves the row out of the table.
        ''' </summary>
        Public Sub Add_740_122Row(ByVal row As _740_122Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the rows' own enumerator. Items come back typed as Object and are _740_122Row
        ''' instances, including rows marked Deleted, whose property reads throw
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, including those made by NewRow and during Merge
        ''' or Clone. This is why the rows are always the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_122Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table produces, keeping it consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_122Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the array against the primary-key columns in order, so arguments must
        ''' follow the constraint's order. It returns Nothing when no row matches. It throws
        ''' MissingPrimaryKeyException if the table has no primary key, which can happen for a table
        ''' built by the (DataTable) constructor whose merged schema carried none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_122Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_122Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for 740_122. Each property maps one column to a .NET type and delegates the actual
    ''' read and write to DataRowBase helpers, passing the cell and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_122Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once, so properties reach its column fields without casting
        ''' Table on every access.
        ''' </summary>
        Private dt740_122 As _740_122DataTable

        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder. Table is already set by then, so the
        ''' cast yields the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_122 = CType(Table, _740_122DataTable)
        End Sub

        ''' <summary>
        ''' Every property follows this pattern: take the column from the cached table, then hand
        ''' the cell value and column name to a DataRowBase helper, GetFieldString here and SetField
        ''' on write. Handling of DBNull and conversion is left to those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim dc As DataColumn = dt740_122.FLAGColumn
                Return GetFieldString(Me.Item(dc), dt740_122.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.FLAGColumn
                SetField(Me.Item(dc), Value, dt740_122.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String of at most 6 characters; a longer value is refused by the column's MaxLength.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim dc As DataColumn = dt740_122.DatVarColumn
                Return GetFieldString(Me.Item(dc), dt740_122.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.DatVarColumn
                SetField(Me.Item(dc), Value, dt740_122.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String of at most 4 characters, enforced by the column.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim dc As DataColumn = dt740_122.OraVarColumn
                Return GetFieldString(Me.Item(dc), dt740_122.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.OraVarColumn
                SetField(Me.Item(dc), Value, dt740_122.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim dc As DataColumn = dt740_122.FlagEditColumn
                Return GetFieldString(Me.Item(dc), dt740_122.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.FlagEditColumn
                SetField(Me.Item(dc), Value, dt740_122.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, with at most 4 characters. Once the row is in the table, a
        ''' write that makes its five key values equal another row's throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim dc As DataColumn = dt740_122.ChiavePadreDicColumn
                Return GetFieldString(Me.Item(dc), dt740_122.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.ChiavePadreDicColumn
                SetField(Me.Item(dc), Value, dt740_122.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim dc As DataColumn = dt740_122.ChiavePadreCustomColumn
                Return GetFieldString(Me.Item(dc), dt740_122.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.ChiavePadreCustomColumn
                SetField(Me.Item(dc), Value, dt740_122.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim dc As DataColumn = dt740_122.ChiaveCustomColumn
                Return GetFieldString(Me.Item(dc), dt740_122.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.ChiaveCustomColumn
                SetField(Me.Item(dc), Value, dt740_122.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the four Chiave key columns, at most 4 characters. Like the others, it may not
        ''' be set to null once it belongs to the key.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Dim dc As DataColumn = dt740_122.ChiaveMovColumn
                Return GetFieldString(Me.Item(dc), dt740_122.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.ChiaveMovColumn
                SetField(Me.Item(dc), Value, dt740_122.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short values reach the column unchanged. The setter accepts only values whose text
        ''' occurs in "0|1".
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Dim dc As DataColumn = dt740_122.CalcoloColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the value's text. Value 1 gives "1", which
                ' occurs in "0|1", so it is stored. Value 5 gives "5", which does not occur, so
                ' the write is refused.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_122", Value.ToString))
                    ' Exit Property leaves the stored value untouched and raises no exception. The
                    ' only sign of refusal is the message box shown above.
                    Exit Property
                End If
                Dim dc As DataColumn = dt740_122.CalcoloColumn
                SetField(Me.Item(dc), Value, dt740_122.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodTitPos() As Short
            Get
                Dim dc As DataColumn = dt740_122.CodTitPosColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.CodTitPosColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check with the list 0 to 4. Value 4 gives "4", which is found and stored;
                ' value 7 gives "7", which is not found and is refused.
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodTitPos della tabella 740_122", Value.ToString))
                    Exit Property
                End If
                Dim dc As DataColumn = dt740_122.CodTitPosColumn
                SetField(Me.Item(dc), Value, dt740_122.CodTitPosColumn.ColumnName)
            End Set
        End Property

        Public Property VedIstr() As Short
            Get
                Dim dc As DataColumn = dt740_122.VedIstrColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.VedIstrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed values are 0, 1 and 2. Any other value shows the message and keeps the
                ' previous content.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VedIstr della tabella 740_122", Value.ToString))
                    Exit Property
                End If
                Dim dc As DataColumn = dt740_122.VedIstrColumn
                SetField(Me.Item(dc), Value, dt740_122.VedIstrColumn.ColumnName)
            End Set
        End Property

        Public Property CodIndBene() As String
            Get
                Dim dc As DataColumn = dt740_122.CodIndBeneColumn
                Return GetFieldString(Me.Item(dc), dt740_122.CodIndBeneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.CodIndBeneColumn
                SetField(Me.Item(dc), Value, dt740_122.CodIndBeneColumn.ColumnName)
            End Set
        End Property

        Public Property DesIndBene() As String
            Get
                Dim dc As DataColumn = dt740_122.DesIndBeneColumn
                Return GetFieldString(Me.Item(dc), dt740_122.DesIndBeneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.DesIndBeneColumn
                SetField(Me.Item(dc), Value, dt740_122.DesIndBeneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String of at most 3 characters; DesStaEst alongside holds up to 24.
        ''' </summary>
        Public Property CodStaEst() As String
            Get
                Dim dc As DataColumn = dt740_122.CodStaEstColumn
                Return GetFieldString(Me.Item(dc), dt740_122.CodStaEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.CodStaEstColumn
                SetField(Me.Item(dc), Value, dt740_122.CodStaEstColumn.ColumnName)
            End Set
        End Property

        Public Property DesStaEst() As String
            Get
                Dim dc As DataColumn = dt740_122.DesStaEstColumn
                Return GetFieldString(Me.Item(dc), dt740_122.DesStaEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.DesStaEstColumn
                SetField(Me.Item(dc), Value, dt740_122.DesStaEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal cell read through GetFieldDec with the flag fixed at False; the overload below
        ''' lets the caller choose it.
        ''' </summary>
        Public Property QuotaPos() As Decimal
            Get
                Dim dc As DataColumn = dt740_122.QuotaPosColumn
                Return GetFieldDec(Me.Item(dc), dt740_122.QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As DataColumn = dt740_122.QuotaPosColumn
                SetField(Me.Item(dc), Value, dt740_122.QuotaPosColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Differs from the plain getter only in the bolNegative argument forwarded to GetFieldDec.
        ''' It is read-only, so writes go through the plain property.
        ''' </summary>
        Public ReadOnly Property QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_122.QuotaPosColumn
                Return GetFieldDec(Me.Item(dc), dt740_122.QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CriDetVal() As Short
            Get
                Dim dc As DataColumn = dt740_122.CriDetValColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.CriDetValColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Two-digit values such as 12 are refused because "12" does not occur in the list,
                ' whose digits are separated by bars. Negative values fail likewise, since "-"
                ' never occurs.
                If Not ("0|1|2|3|4|5|6".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CriDetVal della tabella 740_122", Value.ToString))
                    Exit Property
                End If
                Dim dc As DataColumn = dt740_122.CriDetValColumn
                SetField(Me.Item(dc), Value, dt740_122.CriDetValColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 cell read through GetFieldlong with the flag at False. Each Long column has a
        ''' read-only overload taking bolNegative.
        ''' </summary>
        Public Property ValIni() As Long
            Get
                Dim dc As DataColumn = dt740_122.ValIniColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ValIniColumn
                SetField(Me.Item(dc), Value, dt740_122.ValIniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same cell as ValIni, with bolNegative passed through to GetFieldlong instead of False.
        ''' </summary>
        Public ReadOnly Property ValIni(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ValIniColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValMed() As Long
            Get
                Dim dc As DataColumn = dt740_122.ValMedColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValMedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ValMedColumn
                SetField(Me.Item(dc), Value, dt740_122.ValMedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValMed(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ValMedColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValMedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValFin() As Long
            Get
                Dim dc As DataColumn = dt740_122.ValFinColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ValFinColumn
                SetField(Me.Item(dc), Value, dt740_122.ValFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ValFinColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValMax() As Long
            Get
                Dim dc As DataColumn = dt740_122.ValMaxColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValMaxColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ValMaxColumn
                SetField(Me.Item(dc), Value, dt740_122.ValMaxColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValMax(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ValMaxColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ValMaxColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with no choice-list check, so any Int16 value is written through SetField.
        ''' </summary>
        Public Property GGIVAFE() As Short
            Get
                Dim dc As DataColumn = dt740_122.GGIVAFEColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.GGIVAFEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim dc As DataColumn = dt740_122.GGIVAFEColumn
                SetField(Me.Item(dc), Value, dt740_122.GGIVAFEColumn.ColumnName)
            End Set
        End Property

        Public Property IVAFE() As Long
            Get
                Dim dc As DataColumn = dt740_122.IVAFEColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.IVAFEColumn
                SetField(Me.Item(dc), Value, dt740_122.IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVAFE(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.IVAFEColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like GGIVAFE, a Short with no list check and no bolNegative overload.
        ''' </summary>
        Public Property MMIVIE() As Short
            Get
                Dim dc As DataColumn = dt740_122.MMIVIEColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.MMIVIEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim dc As DataColumn = dt740_122.MMIVIEColumn
                SetField(Me.Item(dc), Value, dt740_122.MMIVIEColumn.ColumnName)
            End Set
        End Property

        Public Property IVIE() As Long
            Get
                Dim dc As DataColumn = dt740_122.IVIEColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.IVIEColumn
                SetField(Me.Item(dc), Value, dt740_122.IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVIE(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.IVIEColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImp() As Long
            Get
                Dim dc As DataColumn = dt740_122.CreImpColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.CreImpColumn
                SetField(Me.Item(dc), Value, dt740_122.CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.CreImpColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVAFEDov() As Long
            Get
                Dim dc As DataColumn = dt740_122.IVAFEDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVAFEDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.IVAFEDovColumn
                SetField(Me.Item(dc), Value, dt740_122.IVAFEDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVAFEDov(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.IVAFEDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVAFEDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Detrazioni() As Long
            Get
                Dim dc As DataColumn = dt740_122.DetrazioniColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.DetrazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.DetrazioniColumn
                SetField(Me.Item(dc), Value, dt740_122.DetrazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Detrazioni(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.DetrazioniColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.DetrazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVIEDov() As Long
            Get
                Dim dc As DataColumn = dt740_122.IVIEDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVIEDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.IVIEDovColumn
                SetField(Me.Item(dc), Value, dt740_122.IVIEDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVIEDov(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.IVIEDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.IVIEDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second Decimal column; it reads and writes the same way as QuotaPos.
        ''' </summary>
        Public Property QuotaPart() As Decimal
            Get
                Dim dc As DataColumn = dt740_122.QuotaPartColumn
                Return GetFieldDec(Me.Item(dc), dt740_122.QuotaPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As DataColumn = dt740_122.QuotaPartColumn
                SetField(Me.Item(dc), Value, dt740_122.QuotaPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_122.QuotaPartColumn
                Return GetFieldDec(Me.Item(dc), dt740_122.QuotaPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Single-character string; a longer value is refused by MaxLength.
        ''' </summary>
        Public Property SoloMonitoraggio() As String
            Get
                Dim dc As DataColumn = dt740_122.SoloMonitoraggioColumn
                Return GetFieldString(Me.Item(dc), dt740_122.SoloMonitoraggioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.SoloMonitoraggioColumn
                SetField(Me.Item(dc), Value, dt740_122.SoloMonitoraggioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' At most 16 characters, as are CodFisAltri1 and CodFisAltri2.
        ''' </summary>
        Public Property CodFisTit() As String
            Get
                Dim dc As DataColumn = dt740_122.CodFisTitColumn
                Return GetFieldString(Me.Item(dc), dt740_122.CodFisTitColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.CodFisTitColumn
                SetField(Me.Item(dc), Value, dt740_122.CodFisTitColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisAltri1() As String
            Get
                Dim dc As DataColumn = dt740_122.CodFisAltri1Column
                Return GetFieldString(Me.Item(dc), dt740_122.CodFisAltri1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.CodFisAltri1Column
                SetField(Me.Item(dc), Value, dt740_122.CodFisAltri1Column.ColumnName)
            End Set
        End Property

        Public Property CodFisAltri2() As String
            Get
                Dim dc As DataColumn = dt740_122.CodFisAltri2Column
                Return GetFieldString(Me.Item(dc), dt740_122.CodFisAltri2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.CodFisAltri2Column
                SetField(Me.Item(dc), Value, dt740_122.CodFisAltri2Column.ColumnName)
            End Set
        End Property

        Public Property BarCFAltri() As String
            Get
                Dim dc As DataColumn = dt740_122.BarCFAltriColumn
                Return GetFieldString(Me.Item(dc), dt740_122.BarCFAltriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.BarCFAltriColumn
                SetField(Me.Item(dc), Value, dt740_122.BarCFAltriColumn.ColumnName)
            End Set
        End Property

        Public Property RegFisPri() As String
            Get
                Dim dc As DataColumn = dt740_122.RegFisPriColumn
                Return GetFieldString(Me.Item(dc), dt740_122.RegFisPriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.RegFisPriColumn
                SetField(Me.Item(dc), Value, dt740_122.RegFisPriColumn.ColumnName)
            End Set
        End Property

        Public Property BarVediIstr() As Short
            Get
                Dim dc As DataColumn = dt740_122.BarVediIstrColumn
                Return GetFieldShort(Me.Item(dc), dt740_122.BarVediIstrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed values are 0 to 5. Value 6 gives "6", which is absent from
                ' "0|1|2|3|4|5", so it is refused with the message.
                If Not ("0|1|2|3|4|5".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna BarVediIstr della tabella 740_122", Value.ToString))
                    Exit Property
                End If
                Dim dc As DataColumn = dt740_122.BarVediIstrColumn
                SetField(Me.Item(dc), Value, dt740_122.BarVediIstrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 cell like the other amounts, with its own bolNegative overload below.
        ''' </summary>
        Public Property IC() As Long
            Get
                Dim dc As DataColumn = dt740_122.ICColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ICColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ICColumn
                SetField(Me.Item(dc), Value, dt740_122.ICColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IC(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ICColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ICColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ICDov() As Long
            Get
                Dim dc As DataColumn = dt740_122.ICDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ICDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dt740_122.ICDovColumn
                SetField(Me.Item(dc), Value, dt740_122.ICDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ICDov(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dt740_122.ICDovColumn
                Return GetFieldlong(Me.Item(dc), dt740_122.ICDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fifth key column, at most 3 characters. It is what distinguishes rows whose four Chiave
        ''' values coincide, so it must be set before the row is added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim dc As DataColumn = dt740_122.Sys_NumArcColumn
                Return GetFieldString(Me.Item(dc), dt740_122.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_122.Sys_NumArcColumn
                SetField(Me.Item(dc), Value, dt740_122.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this replaces the auto-assigned number. No constraint covers this column alone,
        ''' so a value equal to another row's is accepted.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As DataColumn = dt740_122.Sys_IdentityColumn
                Return GetFieldInt(Me.Item(dc), dt740_122.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dt740_122.Sys_IdentityColumn
                SetField(Me.Item(dc), Value, dt740_122.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on every row before Add_740_122Row, because the column rejects null.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim dc As DataColumn = dt740_122.Sys_NumDicColumn
                Return GetFieldInt(Me.Item(dc), dt740_122.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dt740_122.Sys_NumDicColumn
                SetField(Me.Item(dc), Value, dt740_122.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed DataSet around one table named "740_091" whose rows are _740_091Row objects. A new set
''' gets its table, columns and key from InitClass. A deserialized set rebuilds them from the stored
''' schema and then rebinds its cached field and the table's column fields through InitVars, which
''' Clone also calls on its copy. The table and row classes below read column objects from those
''' cached fields, so every path that creates tables other than InitClass must end with InitVars.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_091
    Inherits DataSetBase

    ''' <summary>
    ''' The table returned by the _740_091 property. Only InitClass and InitVars assign it, so
    ''' removing or replacing the table through Tables leaves this field on the old object until
    ''' InitVars runs again.
    ''' </summary>
    Private dt740_091 As _740_091DataTable

    ''' <summary>
    ''' Produces an empty set whose single table already has all 27 columns and its three-column
    ''' key, with constraints turned on.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runs when a serialized ds740_091 is read back through the runtime's serialization. A stored
    ''' schema rebuilds the structure from that schema, and no schema falls back to InitClass. The
    ''' row data is read only at the end, once a structure exists.
    ''' </summary>
    Protected Sub New( _
        ByVal info As SerializationInfo, _
        ByVal context As StreamingContext)

        ' Schema text stored when the set was serialized; Nothing here selects the InitClass path
        ' below.
        Dim strSchema As String

        ' GetValue throws a SerializationException when the stream has no "XmlSchema" entry;
        ' an entry that is null takes the Else branch.
        strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not strSchema Is Nothing Then
            Dim dsTemp As DataSet
            ' Scratch set that only parses the schema; its tables and settings are copied into
            ' this set and it is then dropped.
            dsTemp = New DataSet()
            ' ReadXmlSchema reads tables, columns and constraints but no rows, so dsTemp has
            ' structure only.
            dsTemp.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            ' A schema without a "740_091" table leaves the set without one, and the _740_091
            ' property then returns Nothing.
            If Not dsTemp.Tables("740_091") Is Nothing Then
                ' This table takes only the name of the schema table and has no columns yet;
                ' its columns and rows arrive with the Merge below.
                Tables.Add(New _740_091DataTable(dsTemp.Tables("740_091")))
            End If
            ' Name and constraint setting come from the schema rather than from InitClass. A set
            ' serialized with EnforceConstraints False is therefore restored with it still False,
            ' and then accepts rows with duplicate key values.
            DataSetName = dsTemp.DataSetName
            EnforceConstraints = dsTemp.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge creates the columns the typed table lacks
            ' and copies the data. It must come after the typed table is added, or Merge would
            ' add a plain DataTable named "740_091" and the cast in InitVars would throw.
            Merge(dsTemp, False, MissingSchemaAction.Add)
            ' Column fields are bound only after the Merge, because the table constructor used
            ' above does not run InitClass. Until InitVars runs, every column property returns
            ' Nothing and every row property fails.
            InitVars()
        Else
            ' Without a schema the set gets the same structure as a new one, including
            ' EnforceConstraints True.
            InitClass()
        End If

        ' Called on both paths after the table structure exists, so the serialized contents land
        ' in the structure built above.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds dt740_091 and then, through the table's own InitVars, all 27 column fields, for sets
    ''' whose tables were not created by InitClass; the deserialization constructor and Clone both
    ''' call it. Tables and columns are found only by name, so a renamed table or column leaves the
    ''' matching field Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()

        ' Returns Nothing when the set has no "740_091" table. A table of that name that is
        ' not a _740_091DataTable makes the cast throw.
        dt740_091 = CType(Tables("740_091"), _740_091DataTable)

        If Not dt740_091 Is Nothing Then
            ' Only an existing table is rebound, so a set without it stays usable apart from
            ' the _740_091 property.
            dt740_091.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the default structure: names the set, turns constraints on and adds one new typed
    ''' table, whose own constructor creates the columns and the key.
    ''' </summary>
    Private Overloads Sub InitClass()

        DataSetName = "ds740_091"
        ' With constraints on, duplicate keys and nulls in key columns are rejected as rows
        ' are added, not at save time.
        EnforceConstraints = True

        dt740_091 = New _740_091DataTable()
        ' The field and the collection now hold the same table object, which is what the _740_091
        ' property returns.
        Tables.Add(dt740_091)

    End Sub

    ''' <summary>
    ''' Tables and Relations are not serialized as properties; the structure comes from
    ''' InitClass or from the schema read in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' InitClass creates no relations, and Tables is skipped as well, so property serialization
        ' writes nothing of the structure.
        Return False
    End Function

    ''' <summary>
    ''' Only the exact runtime type matches, so a table of a derived type is not returned for
    ''' its base type. The first match wins, and Nothing comes back when none matches.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        ' Tables are scanned in collection order. After a schema-based deserialization the set can
        ' hold more tables than "740_091", because Merge adds every table of the schema that is
        ' not yet here.
        Dim unTableGenerica As DataTable
        For Each unTableGenerica In Tables
            ' Equals here is the shared Object.Equals comparing two Type objects. For example,
            ' GetType(_740_091DataTable) finds the table built by InitClass, while
            ' GetType(DataTableBase) does not match it.
            If Equals(unTableGenerica.[GetType](), objtype) Then
                ' A matching table whose type does not derive from DataTableBase makes this
                ' cast throw.
                Return CType(unTableGenerica, DataTableBase)
            End If
        Next
        ' Also the result when Tables is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it shows the table bound by
    ''' the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _740_091() As _740_091DataTable
        Get
            Return dt740_091
        End Get
    End Property

    ''' <summary>
    ''' The copy has the structure only: tables, columns and constraints, without rows.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        ' CType throws InvalidCastException if the base Clone returns anything other than a
        ' ds740_091.
        Dim cln As ds740_091 = CType(MyBase.Clone, ds740_091)

        ' Rebinds the cached table field to the clone's own table, so _740_091 on the clone
        ' returns the clone's table.
        cln.InitVars()

        Return cln

    End Function

    ''' <summary>
    ''' Typed table for the set: 27 typed columns, a three-column primary key, and helpers to
    ''' create, add, remove, find and enumerate _740_091Row objects. Its column fields are filled by
    ''' InitClass for a table built from scratch. For a table built from another table's name, whose
    ''' columns are added afterwards, InitVars fills them.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_091DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column objects read by every row property on each get and set; each stays Nothing until
        ''' InitClass or InitVars binds it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_LC As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcTotImpCedSecca As DataColumn
        Private dcImpReddDiv As DataColumn
        Private dcTotImpCompl As DataColumn
        Private dcRitenuteCU As DataColumn
        Private dcDifferenza As DataColumn
        Private dcEccDichPrec As DataColumn
        Private dcEccCompF24 As DataColumn
        Private dcAccVer As DataColumn
        Private dcAccSosp As DataColumn
        Private dcTrattSost As DataColumn
        Private dcRimborsata As DataColumn
        Private dcImpDeb As DataColumn
        Private dcImpCre As DataColumn
        Private dcAccVerF24 As DataColumn
        Private dcImpReddDivDaRL As DataColumn
        Private dcImpReddDivDaRLc7 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' The name must stay "740_091", because the data set looks the table up by that
            ' name in InitVars and in the deserialization constructor.
            MyBase.New("740_091")
            ' Only this constructor creates the columns and the key; the constructor taking a
            ' DataTable leaves both to its caller.
            InitClass()
            ' Both table constructors set these same base values.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub


        ''' <summary>
        ''' Builds no columns, so the caller must add them and then call InitVars. The base
        ''' values set here match the parameterless constructor and must be kept in step with
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the argument, so its columns, rows and constraints are
            ' not copied. A Nothing argument throws NullReferenceException here.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub


        ''' <summary>
        ''' Looks each column up by name after columns were added from outside, as the set does
        ''' after Merge. A name not in Columns gives Nothing for that field. When there is no exact
        ''' match the lookup accepts a case-insensitive one, so a column named "flag" would bind to
        ''' dcFLAG.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_LC = MyBase.Columns("Calc_LC")
            dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            dcTotImpCedSecca = MyBase.Columns("TotImpCedSecca")
            dcImpReddDiv = MyBase.Columns("ImpReddDiv")
            dcTotImpCompl = MyBase.Columns("TotImpCompl")
            dcRitenuteCU = MyBase.Columns("RitenuteCU")
            dcDifferenza = MyBase.Columns("Differenza")
            dcEccDichPrec = MyBase.Columns("EccDichPrec")
            dcEccCompF24 = MyBase.Columns("EccCompF24")
            dcAccVer = MyBase.Columns("AccVer")
            dcAccSosp = MyBase.Columns("AccSosp")
            dcTrattSost = MyBase.Columns("TrattSost")
            dcRimborsata = MyBase.Columns("Rimborsata")
            dcImpDeb = MyBase.Columns("ImpDeb")
            dcImpCre = MyBase.Columns("ImpCre")
            dcAccVerF24 = MyBase.Columns("AccVerF24")
            dcImpReddDivDaRL = MyBase.Columns("ImpReddDivDaRL")
            dcImpReddDivDaRLc7 = MyBase.Columns("ImpReddDivDaRLc7")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub


        ''' <summary>
        ''' Columns are added in a fixed order that becomes their ordinal order, from 0 for FLAG to
        ''' 26 for Sys_NumDic. The key constraint comes last, after all three of its columns exist.
        ''' </summary>
        Private Overloads Sub InitClass()

            ' Every column is built with no expression and MappingType.Element, so each holds a
            ' stored value written as an XML element; AllowDBNull keeps its default True unless
            ' set below.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' One character at most: "A" is stored, "AB" throws.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Assigning a longer string throws an ArgumentException. For example, a
            ' 7-character DatVar fails, while 6 characters are accepted.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most, checked whenever a value is assigned.
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Same one-character limit as FLAG.
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Part of the unique key and limited to 4 characters.
            dcChiavePadre.MaxLength = 4
            ' The PK extended property does not create a key in ADO.NET; uniqueness comes only
            ' from the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Part of the unique key and limited to 3 characters.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Short column with no length or range limit. The Calc_LC row setter narrows accepted
            ' values to 0 and 1, but a value assigned through the column itself skips that check.
            dcCalc_LC = New DataColumn("Calc_LC", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_LC)
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(dcForzaQuadro)
            ' First of the 16 Long columns that run to ImpReddDivDaRLc7. None has a default value
            ' or AllowDBNull False, so rows can be added with all of them null.
            dcTotImpCedSecca = New DataColumn("TotImpCedSecca", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpCedSecca)
            dcImpReddDiv = New DataColumn("ImpReddDiv", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpReddDiv)
            dcTotImpCompl = New DataColumn("TotImpCompl", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpCompl)
            dcRitenuteCU = New DataColumn("RitenuteCU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRitenuteCU)
            dcDifferenza = New DataColumn("Differenza", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDifferenza)
            dcEccDichPrec = New DataColumn("EccDichPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccDichPrec)
            dcEccCompF24 = New DataColumn("EccCompF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccCompF24)
            dcAccVer = New DataColumn("AccVer", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVer)
            dcAccSosp = New DataColumn("AccSosp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccSosp)
            dcTrattSost = New DataColumn("TrattSost", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTrattSost)
            dcRimborsata = New DataColumn("Rimborsata", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRimborsata)
            dcImpDeb = New DataColumn("ImpDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpDeb)
            dcImpCre = New DataColumn("ImpCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpCre)
            dcAccVerF24 = New DataColumn("AccVerF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVerF24)
            dcImpReddDivDaRL = New DataColumn("ImpReddDivDaRL", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpReddDivDaRL)
            dcImpReddDivDaRLc7 = New DataColumn("ImpReddDivDaRLc7", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpReddDivDaRLc7)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Part of the unique key through the constraint and limited to 3 characters.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Not part of the unique key; row identity for FindByKey rests on ChiavePadre,
            ' ChiaveCustom and Sys_NumArc alone.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' With AutoIncrement, new rows get 1, 2, 3 and so on within this table. The
            ' Sys_Identity setter can still overwrite the generated number.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' No default value is set, so a row added without Sys_NumDic is rejected on
            ' Rows.Add.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes these three columns the primary key, which also makes each
            ' of them non-nullable. With EnforceConstraints on, adding a second row with the
            ' same ChiavePadre, ChiaveCustom and Sys_NumArc, or a row with any of them null,
            ' throws. FindByKey relies on this key and its column order.
            Constraints.Add(New UniqueConstraint("Uqc740_091", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each of these 27 read-only properties returns its cached field without looking the
        ''' column up, so their results follow the last InitClass or InitVars.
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
        ''' One of the three key columns, with ChiaveCustom and Sys_NumArc. On an attached row,
        ''' changing any of them rechecks the key when the change is committed.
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

        Public ReadOnly Property Calc_LCColumn() As DataColumn
            Get
                Return dcCalc_LC
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property TotImpCedSeccaColumn() As DataColumn
            Get
                Return dcTotImpCedSecca
            End Get
        End Property

        Public ReadOnly Property ImpReddDivColumn() As DataColumn
            Get
                Return dcImpReddDiv
            End Get
        End Property

        Public ReadOnly Property TotImpComplColumn() As DataColumn
            Get
                Return dcTotImpCompl
            End Get
        End Property

        Public ReadOnly Property RitenuteCUColumn() As DataColumn
            Get
                Return dcRitenuteCU
            End Get
        End Property

        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property

        Public ReadOnly Property EccDichPrecColumn() As DataColumn
            Get
                Return dcEccDichPrec
            End Get
        End Property

        Public ReadOnly Property EccCompF24Column() As DataColumn
            Get
                Return dcEccCompF24
            End Get
        End Property

        Public ReadOnly Property AccVerColumn() As DataColumn
            Get
                Return dcAccVer
            End Get
        End Property

        Public ReadOnly Property AccSospColumn() As DataColumn
            Get
                Return dcAccSosp
            End Get
        End Property

        Public ReadOnly Property TrattSostColumn() As DataColumn
            Get
                Return dcTrattSost
            End Get
        End Property

        Public ReadOnly Property RimborsataColumn() As DataColumn
            Get
                Return dcRimborsata
            End Get
        End Property

        Public ReadOnly Property ImpDebColumn() As DataColumn
            Get
                Return dcImpDeb
            End Get
        End Property

        Public ReadOnly Property ImpCreColumn() As DataColumn
            Get
                Return dcImpCre
            End Get
        End Property

        Public ReadOnly Property AccVerF24Column() As DataColumn
            Get
                Return dcAccVerF24
            End Get
        End Property

        Public ReadOnly Property ImpReddDivDaRLColumn() As DataColumn
            Get
                Return dcImpReddDivDaRL
            End Get
        End Property

        Public ReadOnly Property ImpReddDivDaRLc7Column() As DataColumn
            Get
                Return dcImpReddDivDaRLc7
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
        ''' Rows.Count includes rows marked deleted until AcceptChanges, and so do Item and
        ''' GetEnumerator.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_091Row
            Get
                ' The index must run from 0 to Count - 1. A row marked deleted can be returned
                ' here, but its current values cannot be read.
                Return CType(MyBase.Rows(index), _740_091Row)
            End Get
        End Property


        ''' <summary>
        ''' Like the set's Clone, this copies columns and constraints without rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            ' CType throws if the base Clone returns a type other than _740_091DataTable.
            Dim cln As _740_091DataTable = CType(MyBase.Clone, _740_091DataTable)

            ' Rebinds the column fields to the clone's own columns, so column and row
            ' properties on the clone use the clone's columns.
            cln.InitVars()

            Return cln

        End Function

        ''' <summary>
        ''' The new row is detached until Add_740_091Row. Before then it is not counted, not
        ''' found by FindByKey and not checked against the key.
        ''' </summary>
        Public Function New_740_091Row() As _740_091Row
            ' Before Add_740_091Row the row needs a Sys_NumDic value, since that column allows no
            ' null and has no default. It also needs values for the three key columns, which the
            ' primary key makes non-nullable.
            Return CType(MyBase.NewRow, _740_091Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it deleted, so no deletion
        ''' stays recorded among the changes; the row's Delete keeps one.
        ''' </summary>
        Public Sub Remove_740_091Row(ByVal row As _740_091Row)
            ' A row that does not belong to this table makes Rows.Remove throw.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_091Row(ByVal row As _740_091Row)
            ' Key, null and length checks apply here. A duplicate key or a missing Sys_NumDic
            ' throws, and the row is not added.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows come out typed as Object; each can be cast to _740_091Row because
            ' NewRowFromBuilder creates only that type.
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes every row of the table a _740_091Row, which the casts in
            ' Item, New_740_091Row and FindByKey depend on.
            Return New _740_091Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            ' Reports the row class to the base DataTable and must name the same type that
            ' NewRowFromBuilder creates.
            Return GetType(_740_091Row)
        End Function

        ''' <summary>
        ''' Arguments follow the key's column order: ChiavePadre, ChiaveCustom, Sys_NumArc.
        ''' Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_091Row
            ' Rows.Find uses the primary key set by InitClass, and a table with no primary key
            ' throws MissingPrimaryKeyException. Strings match under the table's CaseSensitive
            ' setting, which is False unless changed, so FindByKey("ab", ...) also finds a row
            ' whose ChiavePadre is "AB".
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_091Row)
        End Function

    End Class

    ''' <summary>
    ''' Row class whose properties read and write the 27 columns through the column fields of the
    ''' owning _740_091DataTable. Reads pass the cell value and column name to GetFieldString,
    ''' GetFieldShort, GetFieldlong or GetFieldInt, and writes pass them to SetField. Each of the 16
    ''' Long columns also has a read-only overload taking a Boolean.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_091Row
        Inherits DataRowBase

        ''' <summary>
        ''' A DataRow never moves to another table, so this reference stays valid for the row's
        ''' lifetime.
        ''' </summary>
        Private dt740_091 As _740_091DataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, since the builder comes from the table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached once. Rows come only from this table's builder, so the cast
            ' holds.
            dt740_091 = CType(Table, _740_091DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter writes the value back into the column after the helper runs, but
                ' only when it differs from the cell. A plain read raises no ColumnChanging or
                ' ColumnChanged, so code that reads these properties inside those handlers
                ' does not trigger them again.
                Dim variable As Object = Me(dt740_091.FLAGColumn)
                ' The returned value is the helper's result, taken before any write-back, not a
                ' fresh read of the cell.
                Dim result As String = Me.GetFieldString(variable, dt740_091.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.FLAGColumn), variable) Then Me(dt740_091.FLAGColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                ' The setter reads the current cell and passes it to SetField with the new value
                ' and the column name, then always assigns the variable back. That assignment
                ' raises ColumnChanging and ColumnChanged on every set and applies the column
                ' checks, so a FLAG longer than one character throws here.
                Dim variable As Object = Me(dt740_091.FLAGColumn)
                SetField(variable, value, dt740_091.FLAGColumn.ColumnName)
                ' The assignment happens even when SetField leaves the value as it was.
                Me(dt740_091.FLAGColumn) = variable
            End Set
        End Property
        Public Property DatVar() As String
            Get
                ' On a row marked deleted this first indexer read throws
                ' DeletedRowInaccessibleException. Every property, read or write, starts with such
                ' a read, so all of them fail on that row.
                Dim variable As Object = Me(dt740_091.DatVarColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.DatVarColumn), variable) Then Me(dt740_091.DatVarColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.DatVarColumn)
                SetField(variable, value, dt740_091.DatVarColumn.ColumnName)
                Me(dt740_091.DatVarColumn) = variable
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim variable As Object = Me(dt740_091.OraVarColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.OraVarColumn), variable) Then Me(dt740_091.OraVarColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.OraVarColumn)
                SetField(variable, value, dt740_091.OraVarColumn.ColumnName)
                ' Four characters at most: "ABCD" is stored, while "ABCDE" throws
                ' ArgumentException and the cell keeps its previous value.
                Me(dt740_091.OraVarColumn) = variable
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim variable As Object = Me(dt740_091.FlagEditColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.FlagEditColumn), variable) Then Me(dt740_091.FlagEditColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.FlagEditColumn)
                SetField(variable, value, dt740_091.FlagEditColumn.ColumnName)
                ' FlagEdit holds one character, so a two-character value throws at this
                ' assignment.
                Me(dt740_091.FlagEditColumn) = variable
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Dim variable As Object = Me(dt740_091.ChiavePadreColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.ChiavePadreColumn), variable) Then Me(dt740_091.ChiavePadreColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.ChiavePadreColumn)
                SetField(variable, value, dt740_091.ChiavePadreColumn.ColumnName)
                ' On an attached row with EnforceConstraints on, a ChiavePadre that, together with
                ' this row's ChiaveCustom and Sys_NumArc, matches another row throws
                ' ConstraintException here. Inside BeginEdit the check waits for EndEdit instead.
                Me(dt740_091.ChiavePadreColumn) = variable
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim variable As Object = Me(dt740_091.ChiaveCustomColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.ChiaveCustomColumn), variable) Then Me(dt740_091.ChiaveCustomColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.ChiaveCustomColumn)
                SetField(variable, value, dt740_091.ChiaveCustomColumn.ColumnName)
                ' Three characters at most; this is the second value FindByKey takes.
                Me(dt740_091.ChiaveCustomColumn) = variable
            End Set
        End Property
        Public Property Calc_LC() As Short
            Get
                Dim variable As Object = Me(dt740_091.Calc_LCColumn)
                ' The read path has no 0-or-1 filter, unlike the setter below.
                Dim result As Short = Me.GetFieldShort(variable, dt740_091.Calc_LCColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.Calc_LCColumn), variable) Then Me(dt740_091.Calc_LCColumn) = variable
                Return result
            End Get
            Set(ByVal value As Short)
                ' Only 0 and 1 get through. For example, 2 gives "2" and -1 gives "-1", and
                ' neither occurs in "0|1"; no Short renders as "|". A rejected value shows a
                ' modal message and leaves the column unchanged without an exception, so the
                ' caller cannot tell from the call that nothing was stored.
                If Not "0|1".Contains(value.ToString) Then
                    ' The message names the rejected value, the column Calc_LC and the table
                    ' 740_091.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calc_LC della tabella 740_091")
                Else
                    Dim variable As Object = Me(dt740_091.Calc_LCColumn)
                    SetField(variable, value, dt740_091.Calc_LCColumn.ColumnName)
                    Me(dt740_091.Calc_LCColumn) = variable
                End If


            End Set
        End Property
        Public Property ForzaQuadro() As String
            Get
                Dim variable As Object = Me(dt740_091.ForzaQuadroColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.ForzaQuadroColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.ForzaQuadroColumn), variable) Then Me(dt740_091.ForzaQuadroColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.ForzaQuadroColumn)
                SetField(variable, value, dt740_091.ForzaQuadroColumn.ColumnName)
                ' One character at most, like FLAG and FlagEdit.
                Me(dt740_091.ForzaQuadroColumn) = variable
            End Set
        End Property
        Public Property TotImpCedSecca() As Long
            Get
                Dim variable As Object = Me(dt740_091.TotImpCedSeccaColumn)
                ' GetFieldlong gets False for bolNegative here. The column itself allows nulls, so
                ' what comes back for a null cell is decided by that helper.
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TotImpCedSeccaColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.TotImpCedSeccaColumn), variable) Then Me(dt740_091.TotImpCedSeccaColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.TotImpCedSeccaColumn)
                SetField(variable, value, dt740_091.TotImpCedSeccaColumn.ColumnName)
                ' The column is Long, so every Long value fits; no length or range check applies
                ' here, unlike the String columns.
                Me(dt740_091.TotImpCedSeccaColumn) = variable
            End Set
        End Property
        ''' <summary>
        ''' The parameterless TotImpCedSecca passes False for bolNegative. This read-only
        ''' overload lets the caller choose the flag, and the other Long columns follow the same
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property TotImpCedSecca(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.TotImpCedSeccaColumn)
                ' The only difference from the parameterless getter is that the caller's Boolean
                ' is passed on.
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TotImpCedSeccaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.TotImpCedSeccaColumn), variable) Then Me(dt740_091.TotImpCedSeccaColumn) = variable
                Return result
            End Get
        End Property
        Public Property ImpReddDiv() As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.ImpReddDivColumn), variable) Then Me(dt740_091.ImpReddDivColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.ImpReddDivColumn)
                SetField(variable, value, dt740_091.ImpReddDivColumn.ColumnName)
                Me(dt740_091.ImpReddDivColumn) = variable
            End Set
        End Property
        ''' <summary>
        ''' Used as ImpReddDiv(True) or ImpReddDiv(False). It has no setter, so writes must go
        ''' through the parameterless ImpReddDiv.
        ''' </summary>
        Public ReadOnly Property ImpReddDiv(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivColumn.ColumnName, bolNegative)
                ' Although read-only, this property still assigns the cell through the write-back
                ' step when the helper's value differs. That assignment raises column events and,
                ' on an unchanged attached row, sets RowState to Modified.
                If Not Object.Equals(Me(dt740_091.ImpReddDivColumn), variable) Then Me(dt740_091.ImpReddDivColumn) = variable
                Return result
            End Get
        End Property
        Public Property TotImpCompl() As Long
            Get
                Dim variable As Object = Me(dt740_091.TotImpComplColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TotImpComplColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.TotImpComplColumn), variable) Then Me(dt740_091.TotImpComplColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.TotImpComplColumn)
                SetField(variable, value, dt740_091.TotImpComplColumn.ColumnName)
                Me(dt740_091.TotImpComplColumn) = variable
            End Set
        End Property
        Public ReadOnly Property TotImpCompl(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.TotImpComplColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TotImpComplColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.TotImpComplColumn), variable) Then Me(dt740_091.TotImpComplColumn) = variable
                Return result
            End Get
        End Property
        Public Property RitenuteCU() As Long
            Get
                Dim variable As Object = Me(dt740_091.RitenuteCUColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.RitenuteCUColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.RitenuteCUColumn), variable) Then Me(dt740_091.RitenuteCUColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.RitenuteCUColumn)
                SetField(variable, value, dt740_091.RitenuteCUColumn.ColumnName)
                ' On an attached row that is Unchanged, this assignment sets RowState to Modified
                ' even when the number written equals the old one.
                Me(dt740_091.RitenuteCUColumn) = variable
            End Set
        End Property
        Public ReadOnly Property RitenuteCU(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.RitenuteCUColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.RitenuteCUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.RitenuteCUColumn), variable) Then Me(dt740_091.RitenuteCUColumn) = variable
                Return result
            End Get
        End Property
        Public Property Differenza() As Long
            Get
                Dim variable As Object = Me(dt740_091.DifferenzaColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.DifferenzaColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.DifferenzaColumn), variable) Then Me(dt740_091.DifferenzaColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.DifferenzaColumn)
                SetField(variable, value, dt740_091.DifferenzaColumn.ColumnName)
                ' On a detached row from New_740_091Row the value is stored on that row alone; key
                ' and null checks wait until Add_740_091Row.
                Me(dt740_091.DifferenzaColumn) = variable
            End Set
        End Property
        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.DifferenzaColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.DifferenzaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.DifferenzaColumn), variable) Then Me(dt740_091.DifferenzaColumn) = variable
                Return result
            End Get
        End Property
        Public Property EccDichPrec() As Long
            Get
                Dim variable As Object = Me(dt740_091.EccDichPrecColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.EccDichPrecColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.EccDichPrecColumn), variable) Then Me(dt740_091.EccDichPrecColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.EccDichPrecColumn)
                SetField(variable, value, dt740_091.EccDichPrecColumn.ColumnName)
                ' Inside BeginEdit on the row, a series of these assignments is committed together
                ' by EndEdit; outside an edit each one is committed on its own.
                Me(dt740_091.EccDichPrecColumn) = variable
            End Set
        End Property
        Public ReadOnly Property EccDichPrec(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.EccDichPrecColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.EccDichPrecColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.EccDichPrecColumn), variable) Then Me(dt740_091.EccDichPrecColumn) = variable
                Return result
            End Get
        End Property
        Public Property EccCompF24() As Long
            Get
                Dim variable As Object = Me(dt740_091.EccCompF24Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.EccCompF24Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.EccCompF24Column), variable) Then Me(dt740_091.EccCompF24Column) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.EccCompF24Column)
                SetField(variable, value, dt740_091.EccCompF24Column.ColumnName)
                Me(dt740_091.EccCompF24Column) = variable
            End Set
        End Property
        Public ReadOnly Property EccCompF24(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.EccCompF24Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.EccCompF24Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.EccCompF24Column), variable) Then Me(dt740_091.EccCompF24Column) = variable
                Return result
            End Get
        End Property
        Public Property AccVer() As Long
            Get
                Dim variable As Object = Me(dt740_091.AccVerColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccVerColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.AccVerColumn), variable) Then Me(dt740_091.AccVerColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.AccVerColumn)
                SetField(variable, value, dt740_091.AccVerColumn.ColumnName)
                Me(dt740_091.AccVerColumn) = variable
            End Set
        End Property
        Public ReadOnly Property AccVer(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.AccVerColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccVerColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.AccVerColumn), variable) Then Me(dt740_091.AccVerColumn) = variable
                Return result
            End Get
        End Property
        Public Property AccSosp() As Long
            Get
                Dim variable As Object = Me(dt740_091.AccSospColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccSospColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.AccSospColumn), variable) Then Me(dt740_091.AccSospColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.AccSospColumn)
                SetField(variable, value, dt740_091.AccSospColumn.ColumnName)
                Me(dt740_091.AccSospColumn) = variable
            End Set
        End Property
        Public ReadOnly Property AccSosp(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.AccSospColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccSospColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.AccSospColumn), variable) Then Me(dt740_091.AccSospColumn) = variable
                Return result
            End Get
        End Property
        Public Property TrattSost() As Long
            Get
                Dim variable As Object = Me(dt740_091.TrattSostColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TrattSostColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.TrattSostColumn), variable) Then Me(dt740_091.TrattSostColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.TrattSostColumn)
                SetField(variable, value, dt740_091.TrattSostColumn.ColumnName)
                Me(dt740_091.TrattSostColumn) = variable
            End Set
        End Property
        Public ReadOnly Property TrattSost(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.TrattSostColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.TrattSostColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.TrattSostColumn), variable) Then Me(dt740_091.TrattSostColumn) = variable
                Return result
            End Get
        End Property
        Public Property Rimborsata() As Long
            Get
                Dim variable As Object = Me(dt740_091.RimborsataColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.RimborsataColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.RimborsataColumn), variable) Then Me(dt740_091.RimborsataColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.RimborsataColumn)
                SetField(variable, value, dt740_091.RimborsataColumn.ColumnName)
                Me(dt740_091.RimborsataColumn) = variable
            End Set
        End Property
        Public ReadOnly Property Rimborsata(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.RimborsataColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.RimborsataColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.RimborsataColumn), variable) Then Me(dt740_091.RimborsataColumn) = variable
                Return result
            End Get
        End Property
        Public Property ImpDeb() As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpDebColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpDebColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.ImpDebColumn), variable) Then Me(dt740_091.ImpDebColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.ImpDebColumn)
                SetField(variable, value, dt740_091.ImpDebColumn.ColumnName)
                Me(dt740_091.ImpDebColumn) = variable
            End Set
        End Property
        Public ReadOnly Property ImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpDebColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpDebColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.ImpDebColumn), variable) Then Me(dt740_091.ImpDebColumn) = variable
                Return result
            End Get
        End Property
        Public Property ImpCre() As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpCreColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpCreColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.ImpCreColumn), variable) Then Me(dt740_091.ImpCreColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.ImpCreColumn)
                SetField(variable, value, dt740_091.ImpCreColumn.ColumnName)
                Me(dt740_091.ImpCreColumn) = variable
            End Set
        End Property
        Public ReadOnly Property ImpCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpCreColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpCreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.ImpCreColumn), variable) Then Me(dt740_091.ImpCreColumn) = variable
                Return result
            End Get
        End Property
        Public Property AccVerF24() As Long
            Get
                Dim variable As Object = Me(dt740_091.AccVerF24Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccVerF24Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.AccVerF24Column), variable) Then Me(dt740_091.AccVerF24Column) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.AccVerF24Column)
                SetField(variable, value, dt740_091.AccVerF24Column.ColumnName)
                Me(dt740_091.AccVerF24Column) = variable
            End Set
        End Property
        Public ReadOnly Property AccVerF24(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.AccVerF24Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.AccVerF24Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.AccVerF24Column), variable) Then Me(dt740_091.AccVerF24Column) = variable
                Return result
            End Get
        End Property
        Public Property ImpReddDivDaRL() As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivDaRLColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.ImpReddDivDaRLColumn), variable) Then Me(dt740_091.ImpReddDivDaRLColumn) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLColumn)
                SetField(variable, value, dt740_091.ImpReddDivDaRLColumn.ColumnName)
                Me(dt740_091.ImpReddDivDaRLColumn) = variable
            End Set
        End Property
        Public ReadOnly Property ImpReddDivDaRL(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLColumn)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivDaRLColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.ImpReddDivDaRLColumn), variable) Then Me(dt740_091.ImpReddDivDaRLColumn) = variable
                Return result
            End Get
        End Property
        Public Property ImpReddDivDaRLc7() As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLc7Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivDaRLc7Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_091.ImpReddDivDaRLc7Column), variable) Then Me(dt740_091.ImpReddDivDaRLc7Column) = variable
                Return result
            End Get
            Set(ByVal value As Long)
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLc7Column)
                SetField(variable, value, dt740_091.ImpReddDivDaRLc7Column.ColumnName)
                Me(dt740_091.ImpReddDivDaRLc7Column) = variable
            End Set
        End Property
        ''' <summary>
        ''' Last of the 16 Boolean overloads, all built the same way, so a change to GetFieldlong's
        ''' parameters has to be carried into each of them and into the 16 parameterless getters.
        ''' </summary>
        Public ReadOnly Property ImpReddDivDaRLc7(ByVal bolNegative As Boolean) As Long
            Get
                Dim variable As Object = Me(dt740_091.ImpReddDivDaRLc7Column)
                Dim result As Long = Me.GetFieldlong(variable, dt740_091.ImpReddDivDaRLc7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_091.ImpReddDivDaRLc7Column), variable) Then Me(dt740_091.ImpReddDivDaRLc7Column) = variable
                Return result
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Dim variable As Object = Me(dt740_091.Sys_NumArcColumn)
                Dim result As String = Me.GetFieldString(variable, dt740_091.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.Sys_NumArcColumn), variable) Then Me(dt740_091.Sys_NumArcColumn) = variable
                Return result
            End Get
            Set(ByVal value As String)
                Dim variable As Object = Me(dt740_091.Sys_NumArcColumn)
                SetField(variable, value, dt740_091.Sys_NumArcColumn.ColumnName)
                ' Third key value, at most three characters: "ABC" is stored and "ABCD" throws. On
                ' an attached row, a change that duplicates another row's key throws as for
                ' ChiavePadre.
                Me(dt740_091.Sys_NumArcColumn) = variable
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Dim variable As Object = Me(dt740_091.Sys_IdentityColumn)
                ' Sys_Identity allows no null and is auto-numbered, so rows in the table have no
                ' null case here.
                Dim result As Integer = Me.GetFieldInt(variable, dt740_091.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.Sys_IdentityColumn), variable) Then Me(dt740_091.Sys_IdentityColumn) = variable
                Return result
            End Get
            Set(ByVal value As Integer)
                Dim variable As Object = Me(dt740_091.Sys_IdentityColumn)
                SetField(variable, value, dt740_091.Sys_IdentityColumn.ColumnName)
                ' A value another row already has is accepted, since Sys_Identity is not in the
                ' key and has no unique constraint of its own.
                Me(dt740_091.Sys_IdentityColumn) = variable
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Dim variable As Object = Me(dt740_091.Sys_NumDicColumn)
                Dim result As Integer = Me.GetFieldInt(variable, dt740_091.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_091.Sys_NumDicColumn), variable) Then Me(dt740_091.Sys_NumDicColumn) = variable
                Return result
            End Get
            Set(ByVal value As Integer)
                Dim variable As Object = Me(dt740_091.Sys_NumDicColumn)
                SetField(variable, value, dt740_091.Sys_NumDicColumn.ColumnName)
                ' Sys_NumDic allows no null. On an attached row, a DBNull left by SetField makes
                ' this assignment throw NoNullAllowedException; on a detached row the check
                ' happens at Add_740_091Row.
                Me(dt740_091.Sys_NumDicColumn) = variable
            End Set
        End Property
    End Class

End Class

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable pairs with the protected SerializationInfo constructor below, which rebuilds the
''' set from the stream. DebuggerStepThrough makes the debugger step over this generated-style
''' plumbing.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_074
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table, kept in step with the Tables collection by InitClass and InitVars.
    ''' </summary>
    Private dt740_074 As _740_074DataTable

    ''' <summary>
    ''' Builds the set entirely from code. InitClass creates the typed table and also stores it in
    ''' the cached field, so the _740_074 property and Tables("740_074") return the same object as
    ''' soon as this constructor returns, and no InitVars pass is needed.
    ''' </summary>
    Public Sub New()
        ' MyClass ties the call to this class's own InitClass. It must run only once per instance,
        ' because a second run would add another table named "740_074", which the Tables
        ' collection refuses with a DuplicateNameException.
        MyClass.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema first and loads the data afterwards. The
    ''' data can only land in typed tables if the tables already exist with their columns when the
    ''' stream is read.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' The schema is read back from the "XmlSchema" entry of the serialization info. A Nothing
        ' value here means no schema travelled with the data.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' With a schema, the table layout comes from the stream rather than from InitClass. A
        ' table rebuilt this way has exactly the columns and constraints the schema carried.
        If (Not strSchema Is Nothing) Then
            ' The temporary set only parses the schema text. It never receives rows, and nothing
            ' keeps a reference to it once the constructor returns.
            Dim ds As DataSet = New DataSet
            ' ReadXmlSchema reads structure only, never data. Text that is not a readable schema
            ' throws here, before anything has been added to Me, so the constructor fails without
            ' having touched this set's tables.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no "740_074" table, no typed table is added. InitVars then leaves
            ' the cached table Nothing, and the _740_074 property returns Nothing.
            If (Not ds.Tables("740_074") Is Nothing) Then
                ' The typed table goes into the set before the merge. Merge then fills this
                ' existing table by name instead of creating a plain DataTable named "740_074". A
                ' plain table would make the typed property, the row casts and FindByKey unusable.
                Me.Tables.Add(New _740_074DataTable(ds.Tables("740_074")))
            End If
            ' Name and constraint enforcement come from the serialized set. EnforceConstraints is
            ' set before the merge, so the merge runs under the same rule the sender used.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns, and any other tables, from
            ' the schema-only set into this one. The typed table was created without columns, so
            ' it gets its columns only here. preserveChanges is False, but the source set carries
            ' no rows, so only schema is taken over.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Column fields are bound by name here, so this call must stay after the merge. Called
            ' earlier, every column field would be Nothing, because the table has no columns until
            ' Merge adds them.
            Me.InitVars()
        Else
            ' Without a schema, the set is built from code exactly as the parameterless
            ' constructor builds it, including the four-column unique key.
            Me.InitClass()
        End If
        ' Runs on both branches, after the tables exist, so the serialized rows are read into the
        ' typed table. Moving it before the schema setup would leave the rows with no typed table
        ' to go into.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-reads the cached table reference by name and lets the table bind its own columns. It is
    ''' needed whenever the table objects in the collection may have been replaced, as after
    ''' deserialization or cloning.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup is by table name. When no such table exists, the collection returns Nothing
        ' and CType passes Nothing through. A table with that name but of another type would make
        ' CType throw InvalidCastException.
        dt740_074 = CType(MyBase.Tables("740_074"), _740_074DataTable)
        ' On the schema path without a "740_074" table, the field stays Nothing here and no column
        ' binding is attempted.
        If Not (dt740_074 Is Nothing) Then
            ' The table's own InitVars rebinds its column fields. The row accessors reach every
            ' column through those fields, so the set-level reference and the table-level fields
            ' have to be rebound together.
            dt740_074.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the set from code: one typed table with its columns and four-column key, with
    ''' constraints enforced.
    ''' </summary>
    Private Sub InitClass()
        ' This name becomes the root element when the set is written with WriteXml, and it is the
        ' name its schema carries. The deserialization constructor reads it back from
        ' ds.DataSetName.
        MyBase.DataSetName = "ds740_074"
        ' With enforcement on, duplicate keys and nulls in non-null columns are refused as rows
        ' are added or changed, not only at a later check.
        MyBase.EnforceConstraints = True
        ' The typed table's parameterless constructor runs its own InitClass, so the table arrives
        ' here with every column and the four-column primary key already in place.
        dt740_074 = New _740_074DataTable
        ' The cached field and the collection entry are one object. Once added, the table is
        ' governed by this set's EnforceConstraints, which is already True at this point.
        MyBase.Tables.Add(dt740_074)
    End Sub

    ''' <summary>
    ''' Tables are created in code by InitClass or rebuilt from the schema. Returning False keeps
    ''' the Tables collection from being persisted as a property alongside them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: this set defines no relations in code, and the Relations collection is
    ''' not persisted as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table, in collection order, whose runtime type is exactly objtype. A
    ''' subclass of objtype does not match. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' The variable is declared as DataTable so the loop can inspect every entry in the
        ' collection, typed or plain.
        Dim dt As DataTable
        ' The loop follows the order of the Tables collection and returns at the first match. If
        ' two tables ever had the same runtime type, only the earlier one could be returned.
        For Each dt In MyBase.Tables
            ' Type equality, not assignability. Passing a base type such as DataTableBase finds
            ' nothing unless a table is of exactly that type.
            If dt.GetType.Equals(objtype) Then
                ' The cast assumes the matched table derives from DataTableBase. Worked case:
                ' objtype = GetType(_740_074DataTable) matches the table built by InitClass and
                ' returns the same object as the _740_074 property.
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Reached when no table has exactly objtype as its type. This includes objtype = Nothing,
        ' because Type.Equals(Nothing) is False for every table.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the reference cached by InitClass or InitVars without looking up the collection. It
    ''' is Nothing if the set holds no "740_074" table.
    ''' </summary>
    Public ReadOnly Property _740_074() As _740_074DataTable
        Get
            ' Nothing is looked up here, so the result is only as current as the last InitClass or
            ' InitVars call on this instance.
            _740_074 = dt740_074
        End Get
    End Property

    ''' <summary>
    ''' The clone's table objects come from the base Clone. Re-binding by name makes the cached
    ''' table and column fields point to objects inside the clone rather than to objects of this
    ''' set.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies tables, columns and constraints but no rows, and it creates the
        ' copy with this set's runtime type. That is why the cast to ds740_074 holds.
        Dim cln As ds740_074 = CType(MyBase.Clone, ds740_074)
        ' InitVars runs on the clone only. This set's own cached table and column fields are not
        ' touched.
        cln.InitVars()
        ' The returned clone holds no rows. Code that also needs the data has to copy it
        ' afterwards, for example with Merge, because Clone never copies rows.
        Return cln
    End Function

#Region "Nested type: _740_074DataTable"

    ''' <summary>
    ''' Typed table for "740_074". It exposes each column as a property, its rows as _740_074Row,
    ''' and lookup by the four-column key.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_074DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column fields are assigned either by InitClass, which builds new columns, or by
        ''' InitVars, which binds existing ones by name. A new column needs an entry in both, plus a
        ''' property here and in the row class.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' The fields are declared in the same order in which InitClass creates the columns and
        ''' InitVars binds them. Keeping the three lists aligned makes a missing entry easy to spot
        ''' when a column is added.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' The fields dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom and dcSys_NumArc hold
        ''' the four key columns, in the order that both the unique constraint and FindByKey use.
        ''' </summary>
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' This is the only Int16 field. Every other numeric column is Int32, Int64 or Decimal.
        ''' </summary>
        Private dcCalc_AZ As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcDatVarCar As DataColumn
        Private dcOraVarCar As DataColumn
        Private dcCodFis As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcCodifNew As DataColumn
        Private dcCodComRes As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcBarCont As DataColumn
        Private dcPerdIll As DataColumn
        ''' <summary>
        ''' Every field from dcRedImpIrp to dcQuoPerdNoComp_Ires is an Int64 column. Each one has a
        ''' Long row property plus a read-only bolNegative overload.
        ''' </summary>
        Private dcRedImpIrp As DataColumn
        Private dcQuoRedIrp As DataColumn
        Private dcQuoRitIrp As DataColumn
        Private dcQuoDiCuiNoUti As DataColumn
        Private dcCreImpIrp As DataColumn
        Private dcUtiCreLim As DataColumn
        Private dcEccImp As DataColumn
        Private dcAccVers As DataColumn
        ''' <summary>
        ''' Each _Ires field has a partner with the same stem and no suffix, such as dcRedImpIrp for
        ''' dcRedImpIrp_Ires. Both members of every such pair are Int64 columns and separate cells.
        ''' </summary>
        Private dcRedImpIrp_Ires As DataColumn
        Private dcQuoRedIrp_Ires As DataColumn
        Private dcRedMin As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcQuoMin As DataColumn
        Private dcQuoMin_Ires As DataColumn
        Private dcPerdNoComp As DataColumn
        Private dcPerdNoComp_Ires As DataColumn
        Private dcQuoPerdNoComp As DataColumn
        Private dcQuoPerdNoComp_Ires As DataColumn
        ''' <summary>
        ''' dcSesso is the only string column whose row setter checks the value against a fixed list
        ''' before writing.
        ''' </summary>
        Private dcSesso As DataColumn
        ''' <summary>
        ''' dcPerPartCon is one of the three Decimal fields. The other two are dcMaggAccCPB and
        ''' dcQuoMaggAccCPB.
        ''' </summary>
        Private dcPerPartCon As DataColumn
        Private dcQuoACE As DataColumn
        Private dcTelefono As DataColumn
        Private dcCodComN As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcDatNas As DataColumn
        Private dcCodComD As DataColumn
        Private dcComDom As DataColumn
        Private dcProDom As DataColumn
        Private dcIndDom As DataColumn
        Private dcCapDom As DataColumn
        Private dcReddEseZFU As DataColumn
        Private dcQuoEseZFU As DataColumn
        Private dcImpContrEst As DataColumn
        Private dcPerdNoCompIll As DataColumn
        Private dcPerdNoCompIll_Ires As DataColumn
        Private dcQuoPerdNoCompIll As DataColumn
        ''' <summary>
        ''' This field name ends in _Ire, not in _Ires like dcPerdNoCompIll_Ires above it. The
        ''' column name in InitClass and the lookup in InitVars use the same ending, and all three
        ''' spellings have to agree.
        ''' </summary>
        Private dcQuoPerdNoCompIll_Ire As DataColumn
        Private dcReddAgeZES As DataColumn
        Private dcQuoAgeZES As DataColumn
        Private dcCredACEInn As DataColumn
        Private dcQuoCredACEInn As DataColumn
        Private dcRecAgeZES As DataColumn
        Private dcQuoRecAgeZES As DataColumn
        Private dcRedImpSostCPB As DataColumn
        Private dcImpSostCPB As DataColumn
        Private dcRedEffettivoCPB As DataColumn
        Private dcSogliaCPB As DataColumn
        Private dcPerditaCPB As DataColumn
        Private dcMaggAccCPB As DataColumn
        Private dcQuoRedImpSostCPB As DataColumn
        Private dcQuoImpSostCPB As DataColumn
        Private dcQuoRedEffettivoCPB As DataColumn
        Private dcQuoSogliaCPB As DataColumn
        Private dcQuoPerditaCPB As DataColumn
        Private dcQuoMaggAccCPB As DataColumn
        Private dcAccRedEffettivoCPB As DataColumn
        ''' <summary>
        ''' The name is spelled AccQuoRedEffettCPB, shorter than AccRedEffettivoCPB above it.
        ''' Lookups by name need this exact spelling.
        ''' </summary>
        Private dcAccQuoRedEffettCPB As DataColumn
        ''' <summary>
        ''' The three Sys_ fields come after all the data columns, both here and in InitClass and
        ''' InitVars.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' dcSys_Identity is the only auto-numbered column field in the table.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' dcSys_NumDic and dcSys_Identity are the two Int32 columns, and InitClass sets both of
        ''' them to refuse DBNull.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Defines the full column set and the unique key through InitClass. The settings that
        ''' follow are repeated in the other constructor, and both must stay identical so a table
        ''' behaves the same however it was created.
        ''' </summary>
        Friend Sub New()
            ' The name passed to the base constructor is the key for every lookup. The set's
            ' InitVars, the schema check in the deserialization constructor and Merge all match on
            ' "740_074", so the literal must stay identical in every place.
            MyBase.New("740_074")
            ' InitClass reads none of the properties assigned below, so running it first does not
            ' depend on them.
            MyClass.InitClass()
            ' The database name and year that follow are the same literals as in the schema-based
            ' constructor. Change both together.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            ' Set identically in both constructors, so the behaviour does not depend on which
            ' constructor built the table.
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds the typed table from another table's name only. No columns or rows are copied and
        ''' InitClass is not run, so the table stays empty of columns and constraints until a merge
        ''' fills it. InitVars must be called afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only TableName is read from the argument. Its columns, rows and constraints are not
            ' copied, and the argument is not added to any set. Passing Nothing throws a
            ' NullReferenceException on that read.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each column field by column name. DataColumnCollection returns Nothing for an
        ''' absent name, so a column the schema did not carry leaves its field Nothing, and the
        ''' typed accessors for that column cannot be used. The names must match those in InitClass
        ''' exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup uses this table's current Columns collection. After a Merge or a Clone,
            ' the fields therefore point to column objects owned by this table, not to those of
            ' the table the schema came from.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_AZ = MyBase.Columns("Calc_AZ")
            dcCodAna = MyBase.Columns("CodAna")
            dcDatVarAna = MyBase.Columns("DatVarAna")
            dcOraVarAna = MyBase.Columns("OraVarAna")
            dcDatVarCar = MyBase.Columns("DatVarCar")
            dcOraVarCar = MyBase.Columns("OraVarCar")
            dcCodFis = MyBase.Columns("CodFis")
            dcCognome = MyBase.Columns("Cognome")
            dcNome = MyBase.Columns("Nome")
            dcCodifNew = MyBase.Columns("CodifNew")
            dcCodComRes = MyBase.Columns("CodComRes")
            dcComRes = MyBase.Columns("ComRes")
            dcProRes = MyBase.Columns("ProRes")
            dcIndRes = MyBase.Columns("IndRes")
            dcCapRes = MyBase.Columns("CapRes")
            dcBarCont = MyBase.Columns("BarCont")
            dcPerdIll = MyBase.Columns("PerdIll")
            dcRedImpIrp = MyBase.Columns("RedImpIrp")
            dcQuoRedIrp = MyBase.Columns("QuoRedIrp")
            dcQuoRitIrp = MyBase.Columns("QuoRitIrp")
            dcQuoDiCuiNoUti = MyBase.Columns("QuoDiCuiNoUti")
            dcCreImpIrp = MyBase.Columns("CreImpIrp")
            dcUtiCreLim = MyBase.Columns("UtiCreLim")
            dcEccImp = MyBase.Columns("EccImp")
            dcAccVers = MyBase.Columns("AccVers")
            dcRedImpIrp_Ires = MyBase.Columns("RedImpIrp_Ires")
            dcQuoRedIrp_Ires = MyBase.Columns("QuoRedIrp_Ires")
            dcRedMin = MyBase.Columns("RedMin")
            dcRedMin_Ires = MyBase.Columns("RedMin_Ires")
            dcQuoMin = MyBase.Columns("QuoMin")
            dcQuoMin_Ires = MyBase.Columns("QuoMin_Ires")
            dcPerdNoComp = MyBase.Columns("PerdNoComp")
            dcPerdNoComp_Ires = MyBase.Columns("PerdNoComp_Ires")
            dcQuoPerdNoComp = MyBase.Columns("QuoPerdNoComp")
            dcQuoPerdNoComp_Ires = MyBase.Columns("QuoPerdNoComp_Ires")
            dcSesso = MyBase.Columns("Sesso")
            dcPerPartCon = MyBase.Columns("PerPartCon")
            dcQuoACE = MyBase.Columns("QuoACE")
            dcTelefono = MyBase.Columns("Telefono")
            dcCodComN = MyBase.Columns("CodComN")
            dcComNas = MyBase.Columns("ComNas")
            dcProNas = MyBase.Columns("ProNas")
            dcDatNas = MyBase.Columns("DatNas")
            dcCodComD = MyBase.Columns("CodComD")
            dcComDom = MyBase.Columns("ComDom")
            dcProDom = MyBase.Columns("ProDom")
            dcIndDom = MyBase.Columns("IndDom")
            dcCapDom = MyBase.Columns("CapDom")
            dcReddEseZFU = MyBase.Columns("ReddEseZFU")
            dcQuoEseZFU = MyBase.Columns("QuoEseZFU")
            dcImpContrEst = MyBase.Columns("ImpContrEst")
            dcPerdNoCompIll = MyBase.Columns("PerdNoCompIll")
            dcPerdNoCompIll_Ires = MyBase.Columns("PerdNoCompIll_Ires")
            dcQuoPerdNoCompIll = MyBase.Columns("QuoPerdNoCompIll")
            ' The looked-up name must match InitClass exactly, including the _Ire ending. A
            ' mismatch raises no error here and only shows up when the row property for this
            ' column is used.
            dcQuoPerdNoCompIll_Ire = MyBase.Columns("QuoPerdNoCompIll_Ire")
            dcReddAgeZES = MyBase.Columns("ReddAgeZES")
            dcQuoAgeZES = MyBase.Columns("QuoAgeZES")
            dcCredACEInn = MyBase.Columns("CredACEInn")
            dcQuoCredACEInn = MyBase.Columns("QuoCredACEInn")
            dcRecAgeZES = MyBase.Columns("RecAgeZES")
            dcQuoRecAgeZES = MyBase.Columns("QuoRecAgeZES")
            dcRedImpSostCPB = MyBase.Columns("RedImpSostCPB")
            dcImpSostCPB = MyBase.Columns("ImpSostCPB")
            dcRedEffettivoCPB = MyBase.Columns("RedEffettivoCPB")
            dcSogliaCPB = MyBase.Columns("SogliaCPB")
            dcPerditaCPB = MyBase.Columns("PerditaCPB")
            dcMaggAccCPB = MyBase.Columns("MaggAccCPB")
            dcQuoRedImpSostCPB = MyBase.Columns("QuoRedImpSostCPB")
            dcQuoImpSostCPB = MyBase.Columns("QuoImpSostCPB")
            dcQuoRedEffettivoCPB = MyBase.Columns("QuoRedEffettivoCPB")
            dcQuoSogliaCPB = MyBase.Columns("QuoSogliaCPB")
            dcQuoPerditaCPB = MyBase.Columns("QuoPerditaCPB")
            dcQuoMaggAccCPB = MyBase.Columns("QuoMaggAccCPB")
            dcAccRedEffettivoCPB = MyBase.Columns("AccRedEffettivoCPB")
            dcAccQuoRedEffettCPB = MyBase.Columns("AccQuoRedEffettCPB")
            ' Binding dcSys_NumArc restores the field behind Sys_NumArcColumn. FindByKey does not
            ' read this field; it goes through the table's PrimaryKey instead.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            ' Binding by name only stores a reference. AutoIncrement, its seed and step, and
            ' AllowDBNull are not reapplied, so on the schema path they are whatever the schema
            ' carried for this column.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Called only from the parameterless constructor, never from the constructor that takes a
        ''' table. The columns are added in the written order, which fixes their ordinals, the
        ''' layout of ItemArray and the order of the elements WriteXml produces.
        ''' </summary>
        Private Sub InitClass()
            ' String columns carry a MaxLength, and ADO.NET refuses to store a longer string in
            ' them. FLAG takes at most 1 character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            ' Columns.Add throws DuplicateNameException for a name already in the table, which is
            ' one reason this method can run only once per instance.
            MyBase.Columns.Add(dcFLAG)
            ' The Nothing expression makes every column here a stored column rather than a
            ' computed one. MappingType.Element writes each value as a child element when the set
            ' is saved as XML.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar allows 6 characters, while DatVarAna and DatVarCar below allow 8. A value
            ' that fits those two columns can be refused here.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar allows 4 characters, while OraVarAna and OraVarCar allow 6.
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit takes one character, as do FLAG, BarCont, PerdIll and Sesso. A longer
            ' string raises an ArgumentException when assigned, and the cell keeps its old value.
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadreDic, with at most 4 characters, is one of three columns marked with the
            ' "PK" extended property. It also belongs to the four-column unique key added at the
            ' end of this method.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is metadata in ExtendedProperties, and ADO.NET enforces nothing from
            ' it. What actually makes the column a key part is the UniqueConstraint added at the
            ' end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadreCustom allows 3 characters, unlike the 4 of ChiavePadreDic. A longer
            ' value cannot be stored, so keys built elsewhere must respect both widths.
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            ' ChiaveCustom takes 3 characters, like ChiavePadreCustom and Sys_NumArc. Of the four
            ' key parts, only ChiavePadreDic allows 4. Example: the key ("ABCD", "ABC", "XYZ",
            ' "001") fits every width.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom is the third column marked "PK". Sys_NumArc belongs to the primary key
            ' through the unique constraint only and carries no such marker.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calc_AZ is a 16-bit integer. Its property setter further limits it to 0 or 1.
            dcCalc_AZ = New DataColumn("Calc_AZ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' No MaxLength is set here, because MaxLength applies only to string columns.
            MyBase.Columns.Add(dcCalc_AZ)
            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodAna takes up to 12 characters.
            dcCodAna.MaxLength = 12
            MyBase.Columns.Add(dcCodAna)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(dcOraVarAna)
            dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarCar.MaxLength = 8
            MyBase.Columns.Add(dcDatVarCar)
            dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarCar.MaxLength = 6
            MyBase.Columns.Add(dcOraVarCar)
            ' CodFis takes at most 16 characters.
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Cognome takes 20 characters and Nome takes 18. A 19-character value therefore fits
            ' Cognome but is refused by Nome.
            dcCognome.MaxLength = 20
            MyBase.Columns.Add(dcCognome)
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 18
            MyBase.Columns.Add(dcNome)
            dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodifNew takes up to 6 characters.
            dcCodifNew.MaxLength = 6
            MyBase.Columns.Add(dcCodifNew)
            dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodComRes takes 4 characters, the same width as CodComN and CodComD further down.
            dcCodComRes.MaxLength = 4
            MyBase.Columns.Add(dcCodComRes)
            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ComRes and ComNas take 18 characters, and ComDom takes 20. A 19- or 20-character
            ' value fits ComDom only.
            dcComRes.MaxLength = 18
            MyBase.Columns.Add(dcComRes)
            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ProRes, ProNas and ProDom all take at most 2 characters.
            dcProRes.MaxLength = 2
            MyBase.Columns.Add(dcProRes)
            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IndRes and IndDom both take 20 characters.
            dcIndRes.MaxLength = 20
            MyBase.Columns.Add(dcIndRes)
            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CapRes and CapDom both take 5 characters.
            dcCapRes.MaxLength = 5
            MyBase.Columns.Add(dcCapRes)
            dcBarCont = New DataColumn("BarCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BarCont is a one-character string column.
            dcBarCont.MaxLength = 1
            MyBase.Columns.Add(dcBarCont)
            dcPerdIll = New DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PerdIll is a one-character string, whereas PerdNoCompIll further down is an Int64
            ' column.
            dcPerdIll.MaxLength = 1
            MyBase.Columns.Add(dcPerdIll)
            ' Amount columns are Int64 and keep whole numbers only. A fractional value has no
            ' place in them, unlike the three Decimal columns.
            dcRedImpIrp = New DataColumn("RedImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Int64 columns get neither a MaxLength nor AllowDBNull = False. They accept
            ' DBNull, and a row from New_740_074Row starts with DBNull in each of them.
            MyBase.Columns.Add(dcRedImpIrp)
            dcQuoRedIrp = New DataColumn("QuoRedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp)
            dcQuoRitIrp = New DataColumn("QuoRitIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRitIrp)
            dcQuoDiCuiNoUti = New DataColumn("QuoDiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoDiCuiNoUti)
            dcCreImpIrp = New DataColumn("CreImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreImpIrp)
            dcUtiCreLim = New DataColumn("UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcUtiCreLim)
            dcEccImp = New DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImp)
            dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVers)
            dcRedImpIrp_Ires = New DataColumn("RedImpIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpIrp_Ires)
            dcQuoRedIrp_Ires = New DataColumn("QuoRedIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp_Ires)
            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin)
            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_Ires)
            dcQuoMin = New DataColumn("QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin)
            dcQuoMin_Ires = New DataColumn("QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin_Ires)
            dcPerdNoComp = New DataColumn("PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp)
            dcPerdNoComp_Ires = New DataColumn("PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp_Ires)
            dcQuoPerdNoComp = New DataColumn("QuoPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp)
            dcQuoPerdNoComp_Ires = New DataColumn("QuoPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp_Ires)
            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Width 1 is enough for every value the Sesso setter lets through: a blank, M, F or
            ' the empty string.
            dcSesso.MaxLength = 1
            MyBase.Columns.Add(dcSesso)
            ' PerPartCon is Decimal, so it can hold a fractional value.
            dcPerPartCon = New DataColumn("PerPartCon", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' PerPartCon has no precision or scale on the column. A Decimal such as 12.5 or 33.333
            ' is stored with the scale it already has.
            MyBase.Columns.Add(dcPerPartCon)
            dcQuoACE = New DataColumn("QuoACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' QuoACE is Int64, even though it sits between the Decimal PerPartCon and the string
            ' Telefono.
            MyBase.Columns.Add(dcQuoACE)
            dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Telefono takes up to 14 characters.
            dcTelefono.MaxLength = 14
            MyBase.Columns.Add(dcTelefono)
            dcCodComN = New DataColumn("CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComN.MaxLength = 4
            MyBase.Columns.Add(dcCodComN)
            dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComNas.MaxLength = 18
            MyBase.Columns.Add(dcComNas)
            dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            MyBase.Columns.Add(dcProNas)
            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatNas takes 8 characters, the same width as DatVarAna and DatVarCar.
            dcDatNas.MaxLength = 8
            MyBase.Columns.Add(dcDatNas)
            dcCodComD = New DataColumn("CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComD.MaxLength = 4
            MyBase.Columns.Add(dcCodComD)
            dcComDom = New DataColumn("ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDom.MaxLength = 20
            MyBase.Columns.Add(dcComDom)
            dcProDom = New DataColumn("ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDom.MaxLength = 2
            MyBase.Columns.Add(dcProDom)
            dcIndDom = New DataColumn("IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDom.MaxLength = 20
            MyBase.Columns.Add(dcIndDom)
            dcCapDom = New DataColumn("CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDom.MaxLength = 5
            MyBase.Columns.Add(dcCapDom)
            dcReddEseZFU = New DataColumn("ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddEseZFU starts the second unbroken run of Int64 columns, which continues up to
            ' PerditaCPB.
            MyBase.Columns.Add(dcReddEseZFU)
            dcQuoEseZFU = New DataColumn("QuoEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoEseZFU)
            dcImpContrEst = New DataColumn("ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpContrEst)
            dcPerdNoCompIll = New DataColumn("PerdNoCompIll", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoCompIll)
            dcPerdNoCompIll_Ires = New DataColumn("PerdNoCompIll_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoCompIll_Ires)
            dcQuoPerdNoCompIll = New DataColumn("QuoPerdNoCompIll", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoCompIll)
            dcQuoPerdNoCompIll_Ire = New DataColumn("QuoPerdNoCompIll_Ire", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoCompIll_Ire)
            dcReddAgeZES = New DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddAgeZES)
            dcQuoAgeZES = New DataColumn("QuoAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoAgeZES)
            dcCredACEInn = New DataColumn("CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredACEInn)
            dcQuoCredACEInn = New DataColumn("QuoCredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoCredACEInn)
            dcRecAgeZES = New DataColumn("RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRecAgeZES)
            dcQuoRecAgeZES = New DataColumn("QuoRecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRecAgeZES)
            dcRedImpSostCPB = New DataColumn("RedImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpSostCPB)
            dcImpSostCPB = New DataColumn("ImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSostCPB)
            dcRedEffettivoCPB = New DataColumn("RedEffettivoCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedEffettivoCPB)
            dcSogliaCPB = New DataColumn("SogliaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSogliaCPB)
            dcPerditaCPB = New DataColumn("PerditaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerditaCPB)
            ' MaggAccCPB is the Decimal column among the CPB values, and QuoMaggAccCPB below is
            ' its Decimal counterpart.
            dcMaggAccCPB = New DataColumn("MaggAccCPB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaggAccCPB)
            dcQuoRedImpSostCPB = New DataColumn("QuoRedImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' QuoRedImpSostCPB starts the Quo group of CPB columns. All of them are Int64 except
            ' QuoMaggAccCPB.
            MyBase.Columns.Add(dcQuoRedImpSostCPB)
            dcQuoImpSostCPB = New DataColumn("QuoImpSostCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoImpSostCPB)
            dcQuoRedEffettivoCPB = New DataColumn("QuoRedEffettivoCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedEffettivoCPB)
            dcQuoSogliaCPB = New DataColumn("QuoSogliaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoSogliaCPB)
            dcQuoPerditaCPB = New DataColumn("QuoPerditaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerditaCPB)
            dcQuoMaggAccCPB = New DataColumn("QuoMaggAccCPB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMaggAccCPB)
            dcAccRedEffettivoCPB = New DataColumn("AccRedEffettivoCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AccRedEffettivoCPB and AccQuoRedEffettCPB are the last data columns. Only the three
            ' Sys_ columns come after them.
            MyBase.Columns.Add(dcAccRedEffettivoCPB)
            dcAccQuoRedEffettCPB = New DataColumn("AccQuoRedEffettCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccQuoRedEffettCPB)
            ' Sys_NumArc is part of the unique key and takes at most 3 characters.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered by the table itself: a new row gets 1, then 2, then 3,
            ' counting per table instance from seed 1 in steps of 1. It is not part of the key and
            ' not unique-constrained, so rows are found by FindByKey and not by this number.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' DBNull is refused. This is harmless for rows made by New_740_074Row, since
            ' auto-increment fills the value when the row is created.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic refuses DBNull and has no default value. A row must get a value here
            ' before Add_740_074Row, otherwise adding it raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added, at ordinal 84 of 85 counting from 0. After it,
            ' only the constraint remains to be defined.
            MyBase.Columns.Add(dcSys_NumDic)
            ' The four columns form one unique constraint, and because the last argument is True
            ' it also becomes the table's PrimaryKey. As primary key columns, ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom and Sys_NumArc refuse DBNull, so all four must be
            ' set before a row is added. A second row with the same four values raises a
            ' ConstraintException while EnforceConstraints is True. Two rows that differ only in
            ' Sys_NumArc are distinct records. The column order in this array is the order
            ' FindByKey must pass its values in.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_074", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Every ...Column property below returns the field bound by InitClass or InitVars. On a
        ''' table built from a schema that lacked the column, it returns Nothing, and the matching
        ''' row accessor then throws as soon as it indexes the row with that column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                FLAGColumn = dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                DatVarColumn = dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                OraVarColumn = dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                FlagEditColumn = dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                ' ChiavePadreDicColumn, ChiavePadreCustomColumn, ChiaveCustomColumn and
                ' Sys_NumArcColumn are the PrimaryKey columns in key order. Taking their
                ' ColumnName for a DataView sort or a Select filter avoids hard-coded names.
                ChiavePadreDicColumn = dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                ChiavePadreCustomColumn = dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ChiaveCustomColumn = dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Calc_AZColumn exposes the Int16 column itself. A value written through the DataRow
        ''' indexer with this column does not pass through the 0-or-1 check in the Calc_AZ row
        ''' property.
        ''' </summary>
        Public ReadOnly Property Calc_AZColumn() As DataColumn
            Get
                Calc_AZColumn = dcCalc_AZ
            End Get
        End Property

        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                CodAnaColumn = dcCodAna
            End Get
        End Property

        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                DatVarAnaColumn = dcDatVarAna
            End Get
        End Property

        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                OraVarAnaColumn = dcOraVarAna
            End Get
        End Property

        Public ReadOnly Property DatVarCarColumn() As DataColumn
            Get
                DatVarCarColumn = dcDatVarCar
            End Get
        End Property

        Public ReadOnly Property OraVarCarColumn() As DataColumn
            Get
                OraVarCarColumn = dcOraVarCar
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                CodFisColumn = dcCodFis
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                CognomeColumn = dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                NomeColumn = dcNome
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                CodifNewColumn = dcCodifNew
            End Get
        End Property

        Public ReadOnly Property CodComResColumn() As DataColumn
            Get
                CodComResColumn = dcCodComRes
            End Get
        End Property

        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                ComResColumn = dcComRes
            End Get
        End Property

        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                ProResColumn = dcProRes
            End Get
        End Property

        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                IndResColumn = dcIndRes
            End Get
        End Property

        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                CapResColumn = dcCapRes
            End Get
        End Property

        Public ReadOnly Property BarContColumn() As DataColumn
            Get
                BarContColumn = dcBarCont
            End Get
        End Property

        Public ReadOnly Property PerdIllColumn() As DataColumn
            Get
                PerdIllColumn = dcPerdIll
            End Get
        End Property

        Public ReadOnly Property RedImpIrpColumn() As DataColumn
            Get
                RedImpIrpColumn = dcRedImpIrp
            End Get
        End Property

        Public ReadOnly Property QuoRedIrpColumn() As DataColumn
            Get
                QuoRedIrpColumn = dcQuoRedIrp
            End Get
        End Property

        Public ReadOnly Property QuoRitIrpColumn() As DataColumn
            Get
                QuoRitIrpColumn = dcQuoRitIrp
            End Get
        End Property

        Public ReadOnly Property QuoDiCuiNoUtiColumn() As DataColumn
            Get
                QuoDiCuiNoUtiColumn = dcQuoDiCuiNoUti
            End Get
        End Property

        Public ReadOnly Property CreImpIrpColumn() As DataColumn
            Get
                CreImpIrpColumn = dcCreImpIrp
            End Get
        End Property

        Public ReadOnly Property UtiCreLimColumn() As DataColumn
            Get
                UtiCreLimColumn = dcUtiCreLim
            End Get
        End Property

        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                EccImpColumn = dcEccImp
            End Get
        End Property

        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                AccVersColumn = dcAccVers
            End Get
        End Property

        Public ReadOnly Property RedImpIrp_IresColumn() As DataColumn
            Get
                RedImpIrp_IresColumn = dcRedImpIrp_Ires
            End Get
        End Property

        Public ReadOnly Property QuoRedIrp_IresColumn() As DataColumn
            Get
                QuoRedIrp_IresColumn = dcQuoRedIrp_Ires
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                RedMinColumn = dcRedMin
            End Get
        End Property

        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                RedMin_IresColumn = dcRedMin_Ires
            End Get
        End Property

        Public ReadOnly Property QuoMinColumn() As DataColumn
            Get
                QuoMinColumn = dcQuoMin
            End Get
        End Property

        Public ReadOnly Property QuoMin_IresColumn() As DataColumn
            Get
                QuoMin_IresColumn = dcQuoMin_Ires
            End Get
        End Property

        Public ReadOnly Property PerdNoCompColumn() As DataColumn
            Get
                PerdNoCompColumn = dcPerdNoComp
            End Get
        End Property

        Public ReadOnly Property PerdNoComp_IresColumn() As DataColumn
            Get
                PerdNoComp_IresColumn = dcPerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompColumn() As DataColumn
            Get
                QuoPerdNoCompColumn = dcQuoPerdNoComp
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoComp_IresColumn() As DataColumn
            Get
                QuoPerdNoComp_IresColumn = dcQuoPerdNoComp_Ires
            End Get
        End Property

        ''' <summary>
        ''' A value written through the DataRow indexer with SessoColumn does not pass through the
        ''' list check in the Sesso setter.
        ''' </summary>
        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                SessoColumn = dcSesso
            End Get
        End Property

        ''' <summary>
        ''' PerPartConColumn returns a Decimal column, like MaggAccCPBColumn and
        ''' QuoMaggAccCPBColumn.
        ''' </summary>
        Public ReadOnly Property PerPartConColumn() As DataColumn
            Get
                PerPartConColumn = dcPerPartCon
            End Get
        End Property

        Public ReadOnly Property QuoACEColumn() As DataColumn
            Get
                QuoACEColumn = dcQuoACE
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                TelefonoColumn = dcTelefono
            End Get
        End Property

        Public ReadOnly Property CodComNColumn() As DataColumn
            Get
                CodComNColumn = dcCodComN
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                ComNasColumn = dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                ProNasColumn = dcProNas
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                DatNasColumn = dcDatNas
            End Get
        End Property

        Public ReadOnly Property CodComDColumn() As DataColumn
            Get
                CodComDColumn = dcCodComD
            End Get
        End Property

        Public ReadOnly Property ComDomColumn() As DataColumn
            Get
                ComDomColumn = dcComDom
            End Get
        End Property

        Public ReadOnly Property ProDomColumn() As DataColumn
            Get
                ProDomColumn = dcProDom
            End Get
        End Property

        Public ReadOnly Property IndDomColumn() As DataColumn
            Get
                IndDomColumn = dcIndDom
            End Get
        End Property

        Public ReadOnly Property CapDomColumn() As DataColumn
            Get
                CapDomColumn = dcCapDom
            End Get
        End Property

        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                ReddEseZFUColumn = dcReddEseZFU
            End Get
        End Property

        Public ReadOnly Property QuoEseZFUColumn() As DataColumn
            Get
                QuoEseZFUColumn = dcQuoEseZFU
            End Get
        End Property

        Public ReadOnly Property ImpContrEstColumn() As DataColumn
            Get
                ImpContrEstColumn = dcImpContrEst
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIllColumn() As DataColumn
            Get
                PerdNoCompIllColumn = dcPerdNoCompIll
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIll_IresColumn() As DataColumn
            Get
                PerdNoCompIll_IresColumn = dcPerdNoCompIll_Ires
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompIllColumn() As DataColumn
            Get
                QuoPerdNoCompIllColumn = dcQuoPerdNoCompIll
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompIll_IreColumn() As DataColumn
            Get
                QuoPerdNoCompIll_IreColumn = dcQuoPerdNoCompIll_Ire
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                ReddAgeZESColumn = dcReddAgeZES
            End Get
        End Property

        Public ReadOnly Property QuoAgeZESColumn() As DataColumn
            Get
                QuoAgeZESColumn = dcQuoAgeZES
            End Get
        End Property

        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                CredACEInnColumn = dcCredACEInn
            End Get
        End Property

        Public ReadOnly Property QuoCredACEInnColumn() As DataColumn
            Get
                QuoCredACEInnColumn = dcQuoCredACEInn
            End Get
        End Property

        Public ReadOnly Property RecAgeZESColumn() As DataColumn
            Get
                RecAgeZESColumn = dcRecAgeZES
            End Get
        End Property

        Public ReadOnly Property QuoRecAgeZESColumn() As DataColumn
            Get
                QuoRecAgeZESColumn = dcQuoRecAgeZES
            End Get
        End Property

        Public ReadOnly Property RedImpSostCPBColumn() As DataColumn
            Get
                RedImpSostCPBColumn = dcRedImpSostCPB
            End Get
        End Property

        Public ReadOnly Property ImpSostCPBColumn() As DataColumn
            Get
                ImpSostCPBColumn = dcImpSostCPB
            End Get
        End Property

        Public ReadOnly Property RedEffettivoCPBColumn() As DataColumn
            Get
                RedEffettivoCPBColumn = dcRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property SogliaCPBColumn() As DataColumn
            Get
                SogliaCPBColumn = dcSogliaCPB
            End Get
        End Property

        Public ReadOnly Property PerditaCPBColumn() As DataColumn
            Get
                PerditaCPBColumn = dcPerditaCPB
            End Get
        End Property

        Public ReadOnly Property MaggAccCPBColumn() As DataColumn
            Get
                MaggAccCPBColumn = dcMaggAccCPB
            End Get
        End Property

        Public ReadOnly Property QuoRedImpSostCPBColumn() As DataColumn
            Get
                QuoRedImpSostCPBColumn = dcQuoRedImpSostCPB
            End Get
        End Property

        Public ReadOnly Property QuoImpSostCPBColumn() As DataColumn
            Get
                QuoImpSostCPBColumn = dcQuoImpSostCPB
            End Get
        End Property

        Public ReadOnly Property QuoRedEffettivoCPBColumn() As DataColumn
            Get
                QuoRedEffettivoCPBColumn = dcQuoRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property QuoSogliaCPBColumn() As DataColumn
            Get
                QuoSogliaCPBColumn = dcQuoSogliaCPB
            End Get
        End Property

        Public ReadOnly Property QuoPerditaCPBColumn() As DataColumn
            Get
                QuoPerditaCPBColumn = dcQuoPerditaCPB
            End Get
        End Property

        Public ReadOnly Property QuoMaggAccCPBColumn() As DataColumn
            Get
                QuoMaggAccCPBColumn = dcQuoMaggAccCPB
            End Get
        End Property

        Public ReadOnly Property AccRedEffettivoCPBColumn() As DataColumn
            Get
                AccRedEffettivoCPBColumn = dcAccRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property AccQuoRedEffettCPBColumn() As DataColumn
            Get
                AccQuoRedEffettCPBColumn = dcAccQuoRedEffettCPB
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Sys_NumArcColumn = dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Reading AutoIncrementSeed and AutoIncrementStep from this column shows the numbering the
        ''' table actually uses, including on a table built from a schema.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Sys_IdentityColumn = dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' A Select filter on this column sees only rows already added, because a detached row is
        ''' not part of Rows.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Sys_NumDicColumn = dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted, since it reads
        ''' Rows.Count directly.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Count = MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position. An index outside 0 to Count - 1 throws, because the underlying
        ''' Rows collection is indexed directly.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_074Row
            Get
                Return CType(MyBase.Rows(index), _740_074Row)
            End Get
        End Property

        ''' <summary>
        ''' The copy from the base Clone has its own column objects. InitVars rebinds the fields by
        ''' name so the typed accessors of the clone read and write its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies columns and constraints but no rows, and the copy has this
            ' table's runtime type, so the cast holds.
            Dim cln As _740_074DataTable = CType(MyBase.Clone, _740_074DataTable)
            cln.InitVars()
            ' The clone belongs to no DataSet. It cannot be added to this set as it stands,
            ' because a table named "740_074" is already there and Tables.Add refuses the
            ' duplicate name.
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it belongs to this table's schema but is not in Rows yet. Its
        ''' Sys_Identity number is already assigned, but the four key columns and Sys_NumDic must be
        ''' set before Add_740_074Row accepts it.
        ''' </summary>
        Public Function New_740_074Row() As _740_074Row
            ' MyBase.NewRow builds the row through NewRowFromBuilder below, which is why the cast
            ' to _740_074Row holds. Columns without a default start as DBNull.
            Return CType(MyBase.NewRow, _740_074Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
        ''' leaves no Deleted row behind for a later update to act on.
        ''' </summary>
        Public Sub Remove_740_074Row(ByVal row As _740_074Row)
            ' Remove throws when the row is not in this table's Rows. A row that was added and
            ' never accepted simply disappears. Any other row is removed as if it had been deleted
            ' and accepted at once.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the four-column unique key and the non-null columns. A
        ''' duplicate key or a null Sys_NumDic makes the add fail, and the row stays detached.
        ''' </summary>
        Public Sub Add_740_074Row(ByVal row As _740_074Row)
            ' Rows.Add refuses a row that already belongs to this table or to another one, so only
            ' a detached row made by New_740_074Row fits. After the add, its RowState is Added.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection directly. Items come back as Object, and each is a
        ''' _740_074Row because of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows include rows marked Deleted, so a loop over this enumerator must check RowState
            ' before reading columns. Reading the current values of a deleted row throws
            ' DeletedRowInaccessibleException.
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates is a _740_074Row. The casts in Item, New_740_074Row and
        ''' FindByKey depend on this override.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' ADO.NET calls this whenever the table creates a row, not only from New_740_074Row.
            ' Rows that arrive through Merge or loaded data are therefore typed as well.
            Return New _740_074Row(builder)
        End Function

        ''' <summary>
        ''' Keeps the row type reported to ADO.NET in step with NewRowFromBuilder, so rows produced
        ''' inside ADO.NET are typed too.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_074Row)
        End Function

        ''' <summary>
        ''' Looks a record up by its composite primary key. The four values must be in the
        ''' constraint's column order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc.
        ''' Returns Nothing when no row matches. Rows.Find needs a primary key on the table; in this
        ''' class only InitClass sets one, so a table built by the schema constructor relies on the
        ''' schema having carried it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_074Row
            ' Worked call: FindByKey("ABCD", "ABC", "XYZ", "001") returns the row whose four key
            ' cells hold exactly those values, or Nothing. With the default CaseSensitive of
            ' False, letter case is ignored in the comparison, as it is in the unique check.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_074Row)
        End Function

    End Class

#End Region

#Region "Row: _740_074Row"

    ''' <summary>
    ''' Typed row for "740_074". Each column gets a property, and numeric columns also get an
    ''' overload taking bolNegative.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_074Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The table is cached once in the constructor. The accessors read the column fields
        ''' through this reference on every call, so a later InitVars on the same table takes effect
        ''' immediately.
        ''' </summary>
        Private dt740_074 As _740_074DataTable

        ''' <summary>
        ''' Rows are created only through the table's builder, so Table is already this typed table
        ''' when the constructor runs. The cast cannot meet a plain DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New(rb) attaches the row to the table the builder belongs to. Table has a
            ' value only after this call, so the cast has to come after it.
            MyBase.New(rb)
            ' The table is cached so each accessor can reach its column through the typed column
            ' properties without a lookup by name.
            dt740_074 = CType(Table, _740_074DataTable)
        End Sub

        ''' <summary>
        ''' String accessors read through GetFieldString and write through SetField. The column is
        ''' taken from the cached table, so these accessors work only on a row whose table has its
        ''' column fields bound by InitVars.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column is taken from the typed table and used twice: to index the row, and
                ' through its ColumnName as the name passed to the base helper. Both uses read the
                ' same field, so the name always matches the indexed cell.
                Dim col As DataColumn = dt740_074.FLAGColumn
                ' Me(col) returns DBNull.Value, not Nothing, for an empty cell, and turning that
                ' into a String is left to GetFieldString. On a row marked Deleted, the indexer
                ' throws before GetFieldString is reached.
                Return GetFieldString(Me(col), dt740_074.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.FLAGColumn
                ' Visual Basic evaluates Me(col) before the call. If SetField's first parameter is
                ' ByRef, the language copies the cell value in and, after SetField returns, writes
                ' the parameter back through Me(col). That is how an indexed cell can be updated
                ' through a parameter.
                SetField(Me(col), Value, dt740_074.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim col As DataColumn = dt740_074.DatVarColumn
                ' DatVar reads back as text of at most 6 characters, the width InitClass sets.
                Return GetFieldString(Me(col), dt740_074.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.DatVarColumn
                ' The column refuses any DatVar string longer than 6 characters that reaches it.
                SetField(Me(col), Value, dt740_074.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim col As DataColumn = dt740_074.OraVarColumn
                Return GetFieldString(Me(col), dt740_074.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.OraVarColumn
                ' An OraVar string reaching the column must have at most 4 characters, or the
                ' assignment fails.
                SetField(Me(col), Value, dt740_074.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = dt740_074.FlagEditColumn
                Return GetFieldString(Me(col), dt740_074.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.FlagEditColumn
                ' FlagEdit is one character wide. A value of "ab" is refused, while "" or any
                ' single character fits.
                SetField(Me(col), Value, dt740_074.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the four-column key. On a row already in the table, a new
        ''' value that duplicates another row's key raises a ConstraintException while
        ''' EnforceConstraints is True.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = dt740_074.ChiavePadreDicColumn
                ' Reading a key part never changes the key. Only the setter below can make this
                ' row collide with another one.
                Return GetFieldString(Me(col), dt740_074.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ChiavePadreDicColumn
                ' On a detached row, the new value is checked only for width. The uniqueness check
                ' happens when Add_740_074Row puts the row into the table.
                SetField(Me(col), Value, dt740_074.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second part of the composite key; the same uniqueness rule as ChiavePadreDic applies
        ''' when it changes.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = dt740_074.ChiavePadreCustomColumn
                Return GetFieldString(Me(col), dt740_074.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ChiavePadreCustomColumn
                ' After a key part changes on a row in the table, FindByKey with the old four
                ' values no longer finds that row. Callers holding the old key values must switch
                ' to the new ones.
                SetField(Me(col), Value, dt740_074.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third part of the composite key; the same uniqueness rule applies when it changes.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_074.ChiaveCustomColumn
                Return GetFieldString(Me(col), dt740_074.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ChiaveCustomColumn
                ' Setting the key parts one after another on a row in the table checks uniqueness
                ' after each single change. An intermediate combination can therefore collide even
                ' when the final key would not. BeginEdit on the row postpones the checks until
                ' EndEdit.
                SetField(Me(col), Value, dt740_074.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as Int16 in the column, matching the Short type of this property.
        ''' </summary>
        Public Property Calc_AZ() As Short
            Get
                ' Calc_AZ follows the same pattern as the string accessors, but reads through
                ' GetFieldShort because the column holds Int16 values.
                Dim col As DataColumn = dt740_074.Calc_AZColumn
                ' GetFieldShort receives the raw cell and the column name, and how a DBNull cell
                ' becomes a Short is decided there.
                Return GetFieldShort(Me(col), dt740_074.Calc_AZColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Calc_AZ is checked as text against the pipe-separated list "0|1". For a Short,
                ' only 0 and 1 have their text contained in that list. Any other value, such as 2,
                ' 10 or -1, is refused.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The text checked against the list is Value.ToString. MsgBox is modal, so the
                    ' setter blocks until the user closes the message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_AZ della tabella 740_074", Value.ToString))
                    ' A refused value does not throw. The user sees a message box, the property
                    ' exits, and the column keeps its previous value. Callers that need to know
                    ' can only read the property back.
                    Exit Property
                End If
                ' This line is reached only for 0 or 1, so this property never writes any other
                ' value into the Int16 column.
                Dim col As DataColumn = dt740_074.Calc_AZColumn
                ' Value is a Short going into an Int16 column, so no conversion or range problem
                ' arises.
                SetField(Me(col), Value, dt740_074.Calc_AZColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Dim col As DataColumn = dt740_074.CodAnaColumn
                ' CodAna reads back as text of at most 12 characters.
                Return GetFieldString(Me(col), dt740_074.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodAnaColumn
                SetField(Me(col), Value, dt740_074.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Dim col As DataColumn = dt740_074.DatVarAnaColumn
                Return GetFieldString(Me(col), dt740_074.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.DatVarAnaColumn
                ' DatVarAna accepts up to 8 characters, two more than DatVar.
                SetField(Me(col), Value, dt740_074.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Dim col As DataColumn = dt740_074.OraVarAnaColumn
                Return GetFieldString(Me(col), dt740_074.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.OraVarAnaColumn
                ' OraVarAna accepts up to 6 characters, two more than OraVar.
                SetField(Me(col), Value, dt740_074.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCar() As String
            Get
                Dim col As DataColumn = dt740_074.DatVarCarColumn
                Return GetFieldString(Me(col), dt740_074.DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.DatVarCarColumn
                ' DatVarCar accepts up to 8 characters, the same width as DatVarAna.
                SetField(Me(col), Value, dt740_074.DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCar() As String
            Get
                Dim col As DataColumn = dt740_074.OraVarCarColumn
                Return GetFieldString(Me(col), dt740_074.OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.OraVarCarColumn
                ' OraVarCar accepts up to 6 characters, the same width as OraVarAna.
                SetField(Me(col), Value, dt740_074.OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Dim col As DataColumn = dt740_074.CodFisColumn
                Return GetFieldString(Me(col), dt740_074.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodFisColumn
                SetField(Me(col), Value, dt740_074.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Dim col As DataColumn = dt740_074.CognomeColumn
                Return GetFieldString(Me(col), dt740_074.CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CognomeColumn
                ' A Cognome string longer than 20 characters is refused by the column.
                SetField(Me(col), Value, dt740_074.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Dim col As DataColumn = dt740_074.NomeColumn
                Return GetFieldString(Me(col), dt740_074.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.NomeColumn
                ' A Nome string longer than 18 characters is refused by the column.
                SetField(Me(col), Value, dt740_074.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Dim col As DataColumn = dt740_074.CodifNewColumn
                Return GetFieldString(Me(col), dt740_074.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodifNewColumn
                ' CodifNew accepts at most 6 characters.
                SetField(Me(col), Value, dt740_074.CodifNewColumn.ColumnName)
            End Set
        End Property

        Public Property CodComRes() As String
            Get
                Dim col As DataColumn = dt740_074.CodComResColumn
                Return GetFieldString(Me(col), dt740_074.CodComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodComResColumn
                ' CodComRes accepts at most 4 characters.
                SetField(Me(col), Value, dt740_074.CodComResColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Dim col As DataColumn = dt740_074.ComResColumn
                Return GetFieldString(Me(col), dt740_074.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ComResColumn
                ' ComRes accepts at most 18 characters, two fewer than ComDom.
                SetField(Me(col), Value, dt740_074.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Dim col As DataColumn = dt740_074.ProResColumn
                Return GetFieldString(Me(col), dt740_074.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ProResColumn
                ' ProRes is two characters wide. A value of "AB" fits, while "ABC" is refused.
                SetField(Me(col), Value, dt740_074.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Dim col As DataColumn = dt740_074.IndResColumn
                Return GetFieldString(Me(col), dt740_074.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.IndResColumn
                ' IndRes accepts at most 20 characters.
                SetField(Me(col), Value, dt740_074.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Dim col As DataColumn = dt740_074.CapResColumn
                Return GetFieldString(Me(col), dt740_074.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CapResColumn
                ' CapRes is a string of at most 5 characters, so a value such as "00100" keeps its
                ' leading zeros.
                SetField(Me(col), Value, dt740_074.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property BarCont() As String
            Get
                Dim col As DataColumn = dt740_074.BarContColumn
                Return GetFieldString(Me(col), dt740_074.BarContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.BarContColumn
                ' BarCont holds at most one character.
                SetField(Me(col), Value, dt740_074.BarContColumn.ColumnName)
            End Set
        End Property

        Public Property PerdIll() As String
            Get
                Dim col As DataColumn = dt740_074.PerdIllColumn
                Return GetFieldString(Me(col), dt740_074.PerdIllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.PerdIllColumn
                ' PerdIll is written as a one-character string, unlike the Long PerdNoCompIll.
                SetField(Me(col), Value, dt740_074.PerdIllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessors read through GetFieldlong and write through SetField, and each passes the
        ''' column name along with the current cell value.
        ''' </summary>
        Public Property RedImpIrp() As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpIrpColumn
                ' GetFieldlong receives the raw cell, which is DBNull.Value for a cell never set.
                ' The Long returned for an unset cell therefore depends on GetFieldlong.
                Return GetFieldlong(Me(col), dt740_074.RedImpIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedImpIrpColumn
                ' Value is a Long and the column is Int64, so the full Long range reaches the
                ' column without conversion.
                SetField(Me(col), Value, dt740_074.RedImpIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as RedImpIrp without arguments. The flag is handed on to the base
        ''' getter unchanged, and every other bolNegative overload in this class follows the same
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property RedImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpIrpColumn
                Return GetFieldlong(Me(col), dt740_074.RedImpIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedIrp() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedIrpColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRedIrpColumn
                SetField(Me(col), Value, dt740_074.QuoRedIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every bolNegative overload in this class, this one is read-only. Writes always go
        ''' through the property without arguments.
        ''' </summary>
        Public ReadOnly Property QuoRedIrp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedIrpColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRitIrp() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRitIrpColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRitIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRitIrpColumn
                ' No range check exists in this setter, unlike Calc_AZ. Negative values and zero
                ' reach the column as given.
                SetField(Me(col), Value, dt740_074.QuoRitIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRitIrp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRitIrpColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRitIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoDiCuiNoUti() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoDiCuiNoUtiColumn
                Return GetFieldlong(Me(col), dt740_074.QuoDiCuiNoUtiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoDiCuiNoUtiColumn
                SetField(Me(col), Value, dt740_074.QuoDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoDiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoDiCuiNoUtiColumn
                Return GetFieldlong(Me(col), dt740_074.QuoDiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpIrp() As Long
            Get
                Dim col As DataColumn = dt740_074.CreImpIrpColumn
                Return GetFieldlong(Me(col), dt740_074.CreImpIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.CreImpIrpColumn
                ' CreImpIrp is an Int64 column, so a value beyond the Integer range, such as
                ' 3000000000, is stored as given.
                SetField(Me(col), Value, dt740_074.CreImpIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.CreImpIrpColumn
                Return GetFieldlong(Me(col), dt740_074.CreImpIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiCreLim() As Long
            Get
                Dim col As DataColumn = dt740_074.UtiCreLimColumn
                Return GetFieldlong(Me(col), dt740_074.UtiCreLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.UtiCreLimColumn
                SetField(Me(col), Value, dt740_074.UtiCreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.UtiCreLimColumn
                Return GetFieldlong(Me(col), dt740_074.UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImp() As Long
            Get
                Dim col As DataColumn = dt740_074.EccImpColumn
                Return GetFieldlong(Me(col), dt740_074.EccImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.EccImpColumn
                SetField(Me(col), Value, dt740_074.EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.EccImpColumn
                Return GetFieldlong(Me(col), dt740_074.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccVers() As Long
            Get
                Dim col As DataColumn = dt740_074.AccVersColumn
                Return GetFieldlong(Me(col), dt740_074.AccVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.AccVersColumn
                ' None of the Long setters validates its value. Only the Int64 column type
                ' constrains what AccVers can hold.
                SetField(Me(col), Value, dt740_074.AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.AccVersColumn
                Return GetFieldlong(Me(col), dt740_074.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedImpIrp_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpIrp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.RedImpIrp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedImpIrp_IresColumn
                ' RedImpIrp_Ires is a separate cell from RedImpIrp. Setting one never changes the
                ' other in this class.
                SetField(Me(col), Value, dt740_074.RedImpIrp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedImpIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpIrp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.RedImpIrp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedIrp_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedIrp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedIrp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRedIrp_IresColumn
                SetField(Me(col), Value, dt740_074.QuoRedIrp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedIrp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedIrp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As Long
            Get
                Dim col As DataColumn = dt740_074.RedMinColumn
                Return GetFieldlong(Me(col), dt740_074.RedMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedMinColumn
                SetField(Me(col), Value, dt740_074.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedMinColumn
                Return GetFieldlong(Me(col), dt740_074.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.RedMin_IresColumn
                Return GetFieldlong(Me(col), dt740_074.RedMin_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedMin_IresColumn
                ' This setter writes only the RedMin_Ires cell. RedMin keeps its own value.
                SetField(Me(col), Value, dt740_074.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedMin_IresColumn
                Return GetFieldlong(Me(col), dt740_074.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMin() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoMinColumn
                Return GetFieldlong(Me(col), dt740_074.QuoMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoMinColumn
                SetField(Me(col), Value, dt740_074.QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoMinColumn
                Return GetFieldlong(Me(col), dt740_074.QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMin_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoMin_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoMin_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoMin_IresColumn
                SetField(Me(col), Value, dt740_074.QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoMin_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoComp() As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.PerdNoCompColumn
                SetField(Me(col), Value, dt740_074.PerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoComp_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoComp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.PerdNoComp_IresColumn
                SetField(Me(col), Value, dt740_074.PerdNoComp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoComp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoComp() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoPerdNoCompColumn
                SetField(Me(col), Value, dt740_074.QuoPerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoComp_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoComp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoPerdNoComp_IresColumn
                SetField(Me(col), Value, dt740_074.QuoPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoComp_IresColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sesso() As String
            Get
                Dim col As DataColumn = dt740_074.SessoColumn
                ' Reading Sesso returns whatever the cell holds, including values written through
                ' the DataRow indexer that the setter would have refused.
                Return GetFieldString(Me(col), dt740_074.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Sesso must equal a whole entry of " |M|F", so a blank, M or F are accepted,
                ' and "" or Nothing are stored as empty. As with Calc_AZ, a refused value only
                ' shows a message box, and the stored value stays as it was.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' Example: "m" is refused because Array.IndexOf compares exactly and the list
                    ' holds "M". "MF" and "X" are refused as well, while " " is accepted.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_074", Value.ToString))
                    ' Exiting here skips SetField, so the row is not modified and stays unchanged,
                    ' with no pending edit for this column.
                    Exit Property
                End If
                ' Reached for "", Nothing, " ", "M" or "F". In Visual Basic, Nothing <> "" is
                ' False, so Nothing skips the check just as "" does.
                Dim col As DataColumn = dt740_074.SessoColumn
                SetField(Me(col), Value, dt740_074.SessoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerPartCon is Decimal, unlike the Int64 amount columns, so fractional values are kept as
        ''' entered.
        ''' </summary>
        Public Property PerPartCon() As Decimal
            Get
                Dim col As DataColumn = dt740_074.PerPartConColumn
                ' PerPartCon reads through GetFieldDec, the Decimal counterpart of GetFieldlong.
                Return GetFieldDec(Me(col), dt740_074.PerPartConColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_074.PerPartConColumn
                ' A Decimal goes into a Decimal column, so a value such as 12.345 is stored
                ' exactly, with its fractional part.
                SetField(Me(col), Value, dt740_074.PerPartConColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerPartCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_074.PerPartConColumn
                Return GetFieldDec(Me(col), dt740_074.PerPartConColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoACE() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoACEColumn
                Return GetFieldlong(Me(col), dt740_074.QuoACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoACEColumn
                ' QuoACE takes a Long, although its neighbour PerPartCon takes a Decimal.
                SetField(Me(col), Value, dt740_074.QuoACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoACE(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoACEColumn
                Return GetFieldlong(Me(col), dt740_074.QuoACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Telefono() As String
            Get
                Dim col As DataColumn = dt740_074.TelefonoColumn
                Return GetFieldString(Me(col), dt740_074.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.TelefonoColumn
                ' A Telefono string of 15 characters or more is refused by the column.
                SetField(Me(col), Value, dt740_074.TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property CodComN() As String
            Get
                Dim col As DataColumn = dt740_074.CodComNColumn
                Return GetFieldString(Me(col), dt740_074.CodComNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodComNColumn
                ' CodComN accepts at most 4 characters.
                SetField(Me(col), Value, dt740_074.CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Dim col As DataColumn = dt740_074.ComNasColumn
                Return GetFieldString(Me(col), dt740_074.ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ComNasColumn
                ' ComNas accepts at most 18 characters.
                SetField(Me(col), Value, dt740_074.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Dim col As DataColumn = dt740_074.ProNasColumn
                Return GetFieldString(Me(col), dt740_074.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ProNasColumn
                ' ProNas accepts at most 2 characters.
                SetField(Me(col), Value, dt740_074.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Dim col As DataColumn = dt740_074.DatNasColumn
                Return GetFieldString(Me(col), dt740_074.DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.DatNasColumn
                ' DatNas accepts at most 8 characters.
                SetField(Me(col), Value, dt740_074.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodComD() As String
            Get
                Dim col As DataColumn = dt740_074.CodComDColumn
                Return GetFieldString(Me(col), dt740_074.CodComDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CodComDColumn
                ' CodComD accepts at most 4 characters.
                SetField(Me(col), Value, dt740_074.CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property ComDom() As String
            Get
                Dim col As DataColumn = dt740_074.ComDomColumn
                Return GetFieldString(Me(col), dt740_074.ComDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ComDomColumn
                ' ComDom accepts up to 20 characters, two more than ComRes and ComNas.
                SetField(Me(col), Value, dt740_074.ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property ProDom() As String
            Get
                Dim col As DataColumn = dt740_074.ProDomColumn
                Return GetFieldString(Me(col), dt740_074.ProDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.ProDomColumn
                ' ProDom accepts at most 2 characters.
                SetField(Me(col), Value, dt740_074.ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property IndDom() As String
            Get
                Dim col As DataColumn = dt740_074.IndDomColumn
                Return GetFieldString(Me(col), dt740_074.IndDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.IndDomColumn
                ' IndDom accepts at most 20 characters, the same as IndRes.
                SetField(Me(col), Value, dt740_074.IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property CapDom() As String
            Get
                Dim col As DataColumn = dt740_074.CapDomColumn
                Return GetFieldString(Me(col), dt740_074.CapDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.CapDomColumn
                ' CapDom is a string of at most 5 characters, so leading zeros are kept as given.
                SetField(Me(col), Value, dt740_074.CapDomColumn.ColumnName)
            End Set
        End Property

        Public Property ReddEseZFU() As Long
            Get
                Dim col As DataColumn = dt740_074.ReddEseZFUColumn
                Return GetFieldlong(Me(col), dt740_074.ReddEseZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.ReddEseZFUColumn
                ' ReddEseZFU takes a Long into an Int64 column, with no check in between.
                SetField(Me(col), Value, dt740_074.ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.ReddEseZFUColumn
                Return GetFieldlong(Me(col), dt740_074.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoEseZFU() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoEseZFUColumn
                Return GetFieldlong(Me(col), dt740_074.QuoEseZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoEseZFUColumn
                SetField(Me(col), Value, dt740_074.QuoEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoEseZFUColumn
                Return GetFieldlong(Me(col), dt740_074.QuoEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpContrEst() As Long
            Get
                Dim col As DataColumn = dt740_074.ImpContrEstColumn
                Return GetFieldlong(Me(col), dt740_074.ImpContrEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.ImpContrEstColumn
                SetField(Me(col), Value, dt740_074.ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.ImpContrEstColumn
                Return GetFieldlong(Me(col), dt740_074.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoCompIll() As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompIllColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.PerdNoCompIllColumn
                ' PerdNoCompIll takes a Long, unlike the one-character string PerdIll.
                SetField(Me(col), Value, dt740_074.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompIllColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoCompIll_Ires() As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompIll_IresColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompIll_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.PerdNoCompIll_IresColumn
                SetField(Me(col), Value, dt740_074.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.PerdNoCompIll_IresColumn
                Return GetFieldlong(Me(col), dt740_074.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoCompIll() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIllColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIllColumn
                SetField(Me(col), Value, dt740_074.QuoPerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIllColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoCompIll_Ire() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIll_IreColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompIll_IreColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIll_IreColumn
                ' The property, its column property and its column all use the _Ire ending.
                ' Renaming only one of them breaks the chain.
                SetField(Me(col), Value, dt740_074.QuoPerdNoCompIll_IreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoCompIll_Ire(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerdNoCompIll_IreColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerdNoCompIll_IreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddAgeZES() As Long
            Get
                Dim col As DataColumn = dt740_074.ReddAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.ReddAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.ReddAgeZESColumn
                SetField(Me(col), Value, dt740_074.ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.ReddAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoAgeZES() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.QuoAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoAgeZESColumn
                SetField(Me(col), Value, dt740_074.QuoAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.QuoAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredACEInn() As Long
            Get
                Dim col As DataColumn = dt740_074.CredACEInnColumn
                Return GetFieldlong(Me(col), dt740_074.CredACEInnColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.CredACEInnColumn
                ' CredACEInn and QuoCredACEInn are independent cells. Nothing here keeps any
                ' relation between a value and its Quo counterpart.
                SetField(Me(col), Value, dt740_074.CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.CredACEInnColumn
                Return GetFieldlong(Me(col), dt740_074.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoCredACEInn() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoCredACEInnColumn
                Return GetFieldlong(Me(col), dt740_074.QuoCredACEInnColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoCredACEInnColumn
                SetField(Me(col), Value, dt740_074.QuoCredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoCredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoCredACEInnColumn
                Return GetFieldlong(Me(col), dt740_074.QuoCredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RecAgeZES() As Long
            Get
                Dim col As DataColumn = dt740_074.RecAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.RecAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RecAgeZESColumn
                SetField(Me(col), Value, dt740_074.RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RecAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRecAgeZES() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRecAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRecAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRecAgeZESColumn
                SetField(Me(col), Value, dt740_074.QuoRecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRecAgeZESColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedImpSostCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.RedImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedImpSostCPBColumn
                SetField(Me(col), Value, dt740_074.RedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.RedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSostCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.ImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.ImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.ImpSostCPBColumn
                SetField(Me(col), Value, dt740_074.ImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.ImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.ImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEffettivoCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.RedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.RedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.RedEffettivoCPBColumn
                SetField(Me(col), Value, dt740_074.RedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.RedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.RedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SogliaCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.SogliaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.SogliaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.SogliaCPBColumn
                ' SogliaCPB is Int64, so only whole numbers can be stored in it.
                SetField(Me(col), Value, dt740_074.SogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.SogliaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditaCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.PerditaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.PerditaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.PerditaCPBColumn
                SetField(Me(col), Value, dt740_074.PerditaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.PerditaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.PerditaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MaggAccCPB is Decimal, like PerPartCon and QuoMaggAccCPB; the other CPB columns are
        ''' Int64 and hold whole numbers only.
        ''' </summary>
        Public Property MaggAccCPB() As Decimal
            Get
                Dim col As DataColumn = dt740_074.MaggAccCPBColumn
                ' MaggAccCPB reads through GetFieldDec, like PerPartCon.
                Return GetFieldDec(Me(col), dt740_074.MaggAccCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_074.MaggAccCPBColumn
                ' Unlike the Long CPB setters around it, this setter takes a Decimal, so a value
                ' such as 0.5 is kept.
                SetField(Me(col), Value, dt740_074.MaggAccCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload hands the flag to GetFieldDec rather than to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property MaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_074.MaggAccCPBColumn
                Return GetFieldDec(Me(col), dt740_074.MaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedImpSostCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRedImpSostCPBColumn
                SetField(Me(col), Value, dt740_074.QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoImpSostCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoImpSostCPBColumn
                SetField(Me(col), Value, dt740_074.QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoImpSostCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedEffettivoCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoRedEffettivoCPBColumn
                SetField(Me(col), Value, dt740_074.QuoRedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoRedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoRedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoSogliaCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoSogliaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoSogliaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoSogliaCPBColumn
                SetField(Me(col), Value, dt740_074.QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoSogliaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerditaCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerditaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerditaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.QuoPerditaCPBColumn
                SetField(Me(col), Value, dt740_074.QuoPerditaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerditaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.QuoPerditaCPBColumn
                Return GetFieldlong(Me(col), dt740_074.QuoPerditaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMaggAccCPB() As Decimal
            Get
                Dim col As DataColumn = dt740_074.QuoMaggAccCPBColumn
                Return GetFieldDec(Me(col), dt740_074.QuoMaggAccCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_074.QuoMaggAccCPBColumn
                ' QuoMaggAccCPB takes a Decimal, while every other Quo...CPB setter takes a Long.
                SetField(Me(col), Value, dt740_074.QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_074.QuoMaggAccCPBColumn
                Return GetFieldDec(Me(col), dt740_074.QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccRedEffettivoCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.AccRedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.AccRedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.AccRedEffettivoCPBColumn
                ' AccRedEffettivoCPB is an Int64 cell separate from RedEffettivoCPB and
                ' QuoRedEffettivoCPB.
                SetField(Me(col), Value, dt740_074.AccRedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccRedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.AccRedEffettivoCPBColumn
                Return GetFieldlong(Me(col), dt740_074.AccRedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccQuoRedEffettCPB() As Long
            Get
                Dim col As DataColumn = dt740_074.AccQuoRedEffettCPBColumn
                Return GetFieldlong(Me(col), dt740_074.AccQuoRedEffettCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_074.AccQuoRedEffettCPBColumn
                SetField(Me(col), Value, dt740_074.AccQuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccQuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_074.AccQuoRedEffettCPBColumn
                Return GetFieldlong(Me(col), dt740_074.AccQuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth part of the composite key. It is the column that lets the same three Chiave
        ''' values appear more than once, so its value must differ between such rows.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = dt740_074.Sys_NumArcColumn
                ' Sys_NumArc reads back as text of at most 3 characters.
                Return GetFieldString(Me(col), dt740_074.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_074.Sys_NumArcColumn
                ' Example: rows keyed ("ABCD", "ABC", "XYZ", "001") and ("ABCD", "ABC", "XYZ",
                ' "002") can coexist. Setting the second row's Sys_NumArc to "001" while both rows
                ' are in the table raises a ConstraintException.
                SetField(Me(col), Value, dt740_074.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing here overrides the number the table assigned. Since Sys_Identity is not
        ''' unique-constrained, two rows can end up with the same value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = dt740_074.Sys_IdentityColumn
                ' Even on a detached row, this cell already holds its number, so the value can be
                ' read before Add_740_074Row.
                Return GetFieldInt(Me(col), dt740_074.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_074.Sys_IdentityColumn
                ' The written value replaces the number only in this row's cell. Other rows keep
                ' theirs.
                SetField(Me(col), Value, dt740_074.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added to the table, because the column refuses
        ''' DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = dt740_074.Sys_NumDicColumn
                ' On a row not yet given a Sys_NumDic, the raw cell is DBNull.Value, because the
                ' column has no default value.
                Return GetFieldInt(Me(col), dt740_074.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_074.Sys_NumDicColumn
                ' Setting Sys_NumDic on a detached row is what lets Add_740_074Row pass the
                ' non-null check for this column. The four key parts have the same requirement.
                SetField(Me(col), Value, dt740_074.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class

''' <summary>
''' Typed DataSet holding the single table "740_051". It is serializable, and its deserialization
''' constructor rebuilds the structure from a stored schema. DebuggerStepThrough makes the debugger
''' step over the members of this class.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_051
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the typed table for the whole life of the DataSet. InitClass sets it on the normal
    ''' path, and InitVars sets it after deserialization and after Clone by looking the table up by
    ''' name. The _740_051 property returns this field directly. Whenever Tables is rebuilt, this
    ''' field has to be rebound, or the property keeps handing out a table the DataSet no longer
    ''' contains.
    ''' </summary>
    Private dt740_051 As _740_051DataTable

#Region " Costructors "

    ''' <summary>
    ''' Builds an empty DataSet holding the one typed table, with constraints enforced.
    ''' </summary>
    Public Sub New()
        ' InitClass does everything a new instance needs: the name, constraint enforcement, and
        ' the one typed table with its columns and primary key. No rows are created, so a fresh
        ' ds740_051 has one table whose Count is 0. GetSerializationData is not called on this
        ' path because there is nothing to restore.
        InitClass()
    End Sub

    ''' <summary>
    ''' The runtime calls this constructor when a serialized ds740_051 is deserialized.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws SerializationException when there is no "XmlSchema"
        ' entry at all. The Nothing test below only covers an entry that was stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' This branch decides where the structure comes from. With a stored schema, the columns
        ' are those the serialized DataSet had, so a schema with extra or fewer columns comes back
        ' that way. Without one, the structure is whatever InitClass builds in code. Either way,
        ' GetSerializationData runs last, once the table exists to receive the data.
        If Not (strSchema Is Nothing) Then

            ' A plain DataSet used only as a parsing target for the schema string. Its table named
            ' "740_051", if present, is handed to the typed table constructor for its name. The
            ' whole DataSet is then merged into this one, and the local is not kept after the
            ' constructor returns.
            Dim ds As New DataSet

            ' ReadXmlSchema reads structure only; no rows are loaded from this string.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Uses the same table name as the typed table's constructor. If the schema has no such
            ' table, none is added and _740_051 later returns Nothing.
            If Not (ds.Tables("740_051") Is Nothing) Then _
                Tables.Add(New _740_051DataTable(ds.Tables("740_051")))

            ' The name and the constraint setting come from the schema, so they match the
            ' serialized DataSet; InitClass is not run on this path.
            DataSetName = ds.DataSetName
            ' Copied before Merge and before GetSerializationData, so both steps run under the
            ' serialized setting. A DataSet serialized with EnforceConstraints False therefore
            ' comes back without constraint checks, even though InitClass would have turned them
            ' on.
            EnforceConstraints = ds.EnforceConstraints

            ' The typed table added above has no columns yet. MissingSchemaAction.Add lets Merge
            ' add the columns described by the schema to it. With preserveChanges False, values
            ' from the source win on conflict, but the schema-only DataSet holds no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' This must run after Merge. Before the merge the typed table has no columns, and
            ' Columns(name) would return Nothing for every field.
            InitVars()

        Else

            ' Without a schema, the structure is built exactly as by the parameterless
            ' constructor.
            InitClass()

        End If

        ' Runs in both branches, after the structure is in place, to load the serialized table
        ' data into it.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Binds the typed field to the table named "740_051". If the DataSet has no such table, the
    ''' field stays Nothing, the table's InitVars is skipped and _740_051 returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables(name) returns Nothing when no table has that name, and CType passes Nothing
        ' through unchanged, so the missing case needs no separate test here. A table with the
        ' right name but another runtime type would make CType throw InvalidCastException instead.
        dt740_051 = CType(Tables("740_051"), _740_051DataTable)

        ' One call rebinds two levels. This line reaches the table's own InitVars, which points
        ' every column field at the column of the same name. The row properties read their columns
        ' through those fields, so after deserialization or Clone this call must happen before any
        ' typed row property is used.
        If Not (dt740_051 Is Nothing) Then dt740_051.InitVars()

    End Sub

    ''' <summary>
    ''' Shared by the parameterless constructor and by the deserialization constructor when no
    ''' schema entry was stored. It builds everything from code and reads nothing from outside. Its
    ''' result is therefore always the same: one table named "740_051" inside a DataSet named
    ''' "ds740_051".
    ''' </summary>
    Private Sub InitClass()

        ' This name is the root element of XML written from this DataSet.
        DataSetName = "ds740_051"
        ' With constraints enforced, a duplicate key or a missing required value throws as soon as
        ' the row is added or changed.
        EnforceConstraints = True

        ' Created through the parameterless table constructor, which builds all the columns and
        ' the primary key.
        dt740_051 = New _740_051DataTable
        ' The table must be in Tables, not only in the field, because InitVars, GetTabellaByType
        ' and the base Clone all find it through the collection. Adding a second table with the
        ' same name to Tables would throw DuplicateNameException.
        Tables.Add(dt740_051)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables property out of designer-generated code. The structure
    ''' comes from InitClass or from the serialized schema.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        ' ShouldSerialize methods are consulted by designer code generation. Binary serialization
        ' of this DataSet is restored through the XmlSchema entry and GetSerializationData, not
        ' through these methods.
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: Relations are not written out by the designer.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " Accesso alle tabelle in modo generico, tramite tipo (Type) "


    ''' <summary>
    ''' Compares runtime types exactly, so a table of a derived type does not match objtype. Returns
    ''' the first match, or Nothing when there is none.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each dt As DataTable In Tables
            ' Type.Equals with a Nothing argument returns False, so a call with objtype Nothing
            ' finds no table and ends with Nothing. For example,
            ' GetTabellaByType(GetType(_740_051DataTable)) returns the table InitClass created.
            ' GetType(DataTable) matches nothing, because the stored table's runtime type is the
            ' derived one.
            If dt.GetType.Equals(objtype) Then
                ' dt is declared as DataTable while the function returns DataTableBase, so the
                ' value is converted on the way out. For the typed table of this class the
                ' conversion succeeds, because it inherits DataTableBase.
                Return dt
            End If
        Next
        ' Reached also when Tables is empty.
        Return Nothing
    End Function

#End Region

#Region " Tabella 740_051  "

    ''' <summary>
    ''' Nothing if the DataSet was deserialized from a schema without a table named "740_051".
    ''' </summary>
    Public ReadOnly Property _740_051() As _740_051DataTable
        Get
            ' Returns the cached field, not a fresh lookup in Tables. If code removes or replaces
            ' the table through Tables directly, this property still returns the old reference
            ' until InitVars runs again.
            Return dt740_051
        End Get
    End Property

#End Region

#Region "Clone"

    ''' <summary>
    ''' For the same reason, the clone's typed table field is rebound by name to the clone's own
    ''' table rather than the original's.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        ' The base Clone builds a new ds740_051 with the same structure and no rows; rows have to
        ' be copied separately, for example by merging into the clone. The cast succeeds because
        ' the clone is created with this object's runtime type.
        Dim cln As ds740_051 = CType(MyBase.Clone(), ds740_051)
        ' This one call covers both levels: the clone's own field and, through the table's
        ' InitVars, the clone table's column fields. Until it runs, the clone's _740_051 property
        ' cannot be relied on to refer to a table inside the clone.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Table Structure "

    ''' <summary>
    ''' Typed table for the foreign tax credit rows. Its primary key is the five columns given at
    ''' the end of InitClass. DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_051DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase : Implements System.Collections.IEnumerable

#Region " Costructors "

        ''' <summary>
        ''' Friend limits direct construction to this assembly. This is the constructor that
        ''' produces the full structure. The DataSet's InitClass uses it, so every DataSet built
        ''' without a stored schema gets its table from here.
        ''' </summary>
        Friend Sub New()

            ' The DataSet's InitVars and its deserialization constructor find this table by the
            ' name "740_051". Renaming it here means renaming it in both places.
            MyBase.New("740_051")

            ' The columns and the five-column key come into being here, before any row can be
            ' created. InitVars is not needed on this path, because InitClass assigns every column
            ' field as it creates the column.
            InitClass()

            ' These values are set on DataTableBase properties; nothing in this class reads them.
            ' The other constructor sets the same values.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' This overload uses the given table only for its name and creates no columns. The
        ''' dataset's deserialization constructor calls it; there the columns arrive afterwards
        ''' through Merge, and InitVars binds the column fields. Used on its own, it yields a table
        ''' with no columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            ' Only TableName is read from the argument, so a Nothing table throws
            ' NullReferenceException here, before the base constructor runs. The name is taken as
            ' is. If it were not "740_051", the DataSet's InitVars would not find this table.
            MyBase.New(table.TableName)

            ' These are the same five settings as in the parameterless constructor. Both must stay
            ' identical so that a table rebuilt from a serialized schema carries the same values
            ' as one built from scratch.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

#End Region

#Region " Column access "

        ''' <summary>
        ''' Each column is looked up by name, so these names must match those in InitClass and in
        ''' any serialized schema exactly. A name that is not found leaves its field Nothing, and
        ''' the matching row property then fails with a NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()

            ' Columns(name) first looks for an exact match and, failing that, for a match that
            ' ignores case, so a schema column whose name differs only in case still binds. Each
            ' lookup is independent: one absent column leaves only its own field Nothing, and the
            ' others bind normally.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodEst = MyBase.Columns("CodEst")
            dcDenom = MyBase.Columns("Denom")
            dcCodIdEst = MyBase.Columns("CodIdEst")
            dcRipAutomatico = MyBase.Columns("RipAutomatico")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCasiPar = MyBase.Columns("CasiPar")
            dcArt168 = MyBase.Columns("Art168")
            ' The CE12 series binds nine columns, c1 to c9. A column added to or removed from
            ' InitClass needs the matching line here as well. Otherwise its field stays Nothing on
            ' the deserialization and Clone paths, even though a freshly built table works.
            dcCE12_EccImpNazc1 = MyBase.Columns("CE12_EccImpNazc1")
            dcCE12_EccImpNazc2 = MyBase.Columns("CE12_EccImpNazc2")
            dcCE12_EccImpNazc3 = MyBase.Columns("CE12_EccImpNazc3")
            dcCE12_EccImpNazc4 = MyBase.Columns("CE12_EccImpNazc4")
            dcCE12_EccImpNazc5 = MyBase.Columns("CE12_EccImpNazc5")
            dcCE12_EccImpNazc6 = MyBase.Columns("CE12_EccImpNazc6")
            dcCE12_EccImpNazc7 = MyBase.Columns("CE12_EccImpNazc7")
            dcCE12_EccImpNazc8 = MyBase.Columns("CE12_EccImpNazc8")
            dcCE12_EccImpNazc9 = MyBase.Columns("CE12_EccImpNazc9")
            ' CE13 repeats the CE12 layout, again c1 to c9. The order of these lines does not
            ' affect binding, since each lookup is by name.
            dcCE13_EccImpEstc1 = MyBase.Columns("CE13_EccImpEstc1")
            dcCE13_EccImpEstc2 = MyBase.Columns("CE13_EccImpEstc2")
            dcCE13_EccImpEstc3 = MyBase.Columns("CE13_EccImpEstc3")
            dcCE13_EccImpEstc4 = MyBase.Columns("CE13_EccImpEstc4")
            dcCE13_EccImpEstc5 = MyBase.Columns("CE13_EccImpEstc5")
            dcCE13_EccImpEstc6 = MyBase.Columns("CE13_EccImpEstc6")
            dcCE13_EccImpEstc7 = MyBase.Columns("CE13_EccImpEstc7")
            dcCE13_EccImpEstc8 = MyBase.Columns("CE13_EccImpEstc8")
            dcCE13_EccImpEstc9 = MyBase.Columns("CE13_EccImpEstc9")
            ' CE14 and CE15 start at c2. A line for a c1 column would find nothing and bind
            ' Nothing, because InitClass creates no such column.
            dcCE14_ImpNazResc2 = MyBase.Columns("CE14_ImpNazResc2")
            dcCE14_ImpNazResc3 = MyBase.Columns("CE14_ImpNazResc3")
            dcCE14_ImpNazResc4 = MyBase.Columns("CE14_ImpNazResc4")
            dcCE14_ImpNazResc5 = MyBase.Columns("CE14_ImpNazResc5")
            dcCE14_ImpNazResc6 = MyBase.Columns("CE14_ImpNazResc6")
            dcCE14_ImpNazResc7 = MyBase.Columns("CE14_ImpNazResc7")
            dcCE14_ImpNazResc8 = MyBase.Columns("CE14_ImpNazResc8")
            dcCE14_ImpNazResc9 = MyBase.Columns("CE14_ImpNazResc9")
            dcCE15_ImpEstResc2 = MyBase.Columns("CE15_ImpEstResc2")
            dcCE15_ImpEstResc3 = MyBase.Columns("CE15_ImpEstResc3")
            dcCE15_ImpEstResc4 = MyBase.Columns("CE15_ImpEstResc4")
            dcCE15_ImpEstResc5 = MyBase.Columns("CE15_ImpEstResc5")
            dcCE15_ImpEstResc6 = MyBase.Columns("CE15_ImpEstResc6")
            dcCE15_ImpEstResc7 = MyBase.Columns("CE15_ImpEstResc7")
            dcCE15_ImpEstResc8 = MyBase.Columns("CE15_ImpEstResc8")
            dcCE15_ImpEstResc9 = MyBase.Columns("CE15_ImpEstResc9")
            ' The six CE16 columns and the two _IIB columns that follow are single values, not
            ' numbered series.
            dcCE16_TotNaz = MyBase.Columns("CE16_TotNaz")
            dcCE16_TotEst = MyBase.Columns("CE16_TotEst")
            dcCE16_Cred = MyBase.Columns("CE16_Cred")
            dcCE16_Flag = MyBase.Columns("CE16_Flag")
            dcCE16_ValRif = MyBase.Columns("CE16_ValRif")
            dcCE16_Branch = MyBase.Columns("CE16_Branch")
            dcEccImpNaz_IIB = MyBase.Columns("EccImpNaz_IIB")
            dcEccImpEst_IIB = MyBase.Columns("EccImpEst_IIB")

            ' Twelve _Acc columns, each a single value beside one of the series or single values
            ' above. Each needs four matching pieces kept in step: the column in InitClass, the
            ' field, this binding, and the accessor the row property reads through.
            dcCE12_EccImpNazc_Acc = MyBase.Columns("CE12_EccImpNazc_Acc")
            dcCE13_EccImpEstc_Acc = MyBase.Columns("CE13_EccImpEstc_Acc")
            dcCE14_ImpNazResc_Acc = MyBase.Columns("CE14_ImpNazResc_Acc")
            dcCE15_ImpEstResc_Acc = MyBase.Columns("CE15_ImpEstResc_Acc")
            dcCE16_TotNaz_Acc = MyBase.Columns("CE16_TotNaz_Acc")
            dcCE16_TotEst_Acc = MyBase.Columns("CE16_TotEst_Acc")
            dcCE16_Cred_Acc = MyBase.Columns("CE16_Cred_Acc")
            dcCE16_Flag_Acc = MyBase.Columns("CE16_Flag_Acc")
            dcCE16_ValRif_Acc = MyBase.Columns("CE16_ValRif_Acc")
            dcCE16_Branch_Acc = MyBase.Columns("CE16_Branch_Acc")
            dcEccImpNaz_IIB_Acc = MyBase.Columns("EccImpNaz_IIB_Acc")
            dcEccImpEst_IIB_Acc = MyBase.Columns("EccImpEst_IIB_Acc")

            ' Three Sys columns close the list. Sys_NumArc and Sys_Identity are part of the
            ' primary key. FindByKey does not use these fields, because Rows.Find goes through the
            ' table's PrimaryKey, so it keeps working even if one of these bindings fails.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Builds the fixed structure for a new table. MaxLength on a string column makes ADO.NET
        ''' reject a longer value with an ArgumentException; for example, a Denom of 61 characters
        ''' fails. No column here has a default value, so every column except Sys_Identity holds
        ''' DBNull until assigned.
        ''' </summary>
        Private Sub InitClass()

            ' Every column is built with a Nothing expression and MappingType.Element. Each
            ' therefore holds a stored value rather than a computed one, and in XML each value is
            ' written as a child element of the row rather than as an attribute. InitClass creates
            ' 71 columns in all.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            ' Columns are added in the order they are created, so this method fixes the column
            ' ordinals and the element order in XML output. Moving a block changes both.
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most 6 characters and OraVar at most 4. Both are plain strings
            ' with no format check, so any text within the limit is stored as given.
            dcDatVar.MaxLength = 6

            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4

            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1

            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadreDic allows 4 characters, while ChiavePadreCustom and ChiaveCustom allow
            ' 3. Since no stored value can be longer, a FindByKey call with a longer key string
            ' can never find a row.
            dcChiavePadreDic.MaxLength = 4

            ' The "PK" extended property is metadata for code that reads ExtendedProperties; it
            ' creates no constraint. The columns carrying it are ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, CodEst, Denom and RipAutomatico. That is not the
            ' same set as the primary key built at the end of InitClass, so changing one does not
            ' change the other.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3

            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3

            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveCustom)

            dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3

            ' CodEst carries the "PK" mark but is outside the primary key. Two rows may therefore
            ' hold the same CodEst, and changing it never triggers the unique constraint.
            dcCodEst.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcCodEst)

            dcDenom = New DataColumn("Denom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDenom.MaxLength = 60

            dcDenom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcDenom)

            dcCodIdEst = New DataColumn("CodIdEst", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodIdEst carries neither the "PK" mark nor a place in the primary key, and it may
            ' stay DBNull.
            dcCodIdEst.MaxLength = 20

            MyBase.Columns.Add(dcCodIdEst)

            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1

            dcRipAutomatico.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcRipAutomatico)

            ' The column accepts any Short; the 0 or 1 rule exists only in the row's Calcolo
            ' setter.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCalcolo)

            dcCasiPar = New DataColumn("CasiPar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CasiPar and Art168 are one-character strings, like FLAG and FlagEdit. No list of
            ' allowed values is checked for them anywhere in this class; only Calcolo has such a
            ' check, and only in its setter.
            dcCasiPar.MaxLength = 1

            MyBase.Columns.Add(dcCasiPar)

            dcArt168 = New DataColumn("Art168", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArt168.MaxLength = 1

            MyBase.Columns.Add(dcArt168)

            ' The amount columns are Long, so they hold whole numbers only.
            dcCE12_EccImpNazc1 = New DataColumn("CE12_EccImpNazc1", GetType(Long), Nothing, System.Data.MappingType.Element)

            ' Assigning text to a Long column makes ADO.NET convert it, and text that is not a
            ' whole number in range throws ArgumentException. An assigned Short or Integer is
            ' widened without loss.
            MyBase.Columns.Add(dcCE12_EccImpNazc1)

            dcCE12_EccImpNazc2 = New DataColumn("CE12_EccImpNazc2", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc2)

            dcCE12_EccImpNazc3 = New DataColumn("CE12_EccImpNazc3", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc3)

            dcCE12_EccImpNazc4 = New DataColumn("CE12_EccImpNazc4", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc4)

            dcCE12_EccImpNazc5 = New DataColumn("CE12_EccImpNazc5", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc5)

            dcCE12_EccImpNazc6 = New DataColumn("CE12_EccImpNazc6", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc6)

            dcCE12_EccImpNazc7 = New DataColumn("CE12_EccImpNazc7", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc7)

            dcCE12_EccImpNazc8 = New DataColumn("CE12_EccImpNazc8", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc8)

            dcCE12_EccImpNazc9 = New DataColumn("CE12_EccImpNazc9", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc9)

            ' CE13 mirrors CE12 one to one, c1 to c9. No relation, expression or total links any
            ' column of one series to another here.
            dcCE13_EccImpEstc1 = New DataColumn("CE13_EccImpEstc1", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc1)

            dcCE13_EccImpEstc2 = New DataColumn("CE13_EccImpEstc2", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc2)

            dcCE13_EccImpEstc3 = New DataColumn("CE13_EccImpEstc3", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc3)

            dcCE13_EccImpEstc4 = New DataColumn("CE13_EccImpEstc4", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc4)

            dcCE13_EccImpEstc5 = New DataColumn("CE13_EccImpEstc5", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc5)

            dcCE13_EccImpEstc6 = New DataColumn("CE13_EccImpEstc6", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc6)

            dcCE13_EccImpEstc7 = New DataColumn("CE13_EccImpEstc7", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc7)

            dcCE13_EccImpEstc8 = New DataColumn("CE13_EccImpEstc8", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc8)

            dcCE13_EccImpEstc9 = New DataColumn("CE13_EccImpEstc9", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc9)

            ' The CE14 series starts at c2. There is no CE14_ImpNazResc1 column, unlike CE12 and
            ' CE13, which run from c1 to c9.
            dcCE14_ImpNazResc2 = New DataColumn("CE14_ImpNazResc2", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc2)

            dcCE14_ImpNazResc3 = New DataColumn("CE14_ImpNazResc3", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc3)

            dcCE14_ImpNazResc4 = New DataColumn("CE14_ImpNazResc4", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc4)

            dcCE14_ImpNazResc5 = New DataColumn("CE14_ImpNazResc5", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc5)

            dcCE14_ImpNazResc6 = New DataColumn("CE14_ImpNazResc6", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc6)

            dcCE14_ImpNazResc7 = New DataColumn("CE14_ImpNazResc7", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc7)

            dcCE14_ImpNazResc8 = New DataColumn("CE14_ImpNazResc8", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc8)

            dcCE14_ImpNazResc9 = New DataColumn("CE14_ImpNazResc9", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc9)

            ' Like CE14, the CE15 series runs from c2 to c9 only.
            dcCE15_ImpEstResc2 = New DataColumn("CE15_ImpEstResc2", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc2)

            dcCE15_ImpEstResc3 = New DataColumn("CE15_ImpEstResc3", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc3)

            dcCE15_ImpEstResc4 = New DataColumn("CE15_ImpEstResc4", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc4)

            dcCE15_ImpEstResc5 = New DataColumn("CE15_ImpEstResc5", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc5)

            dcCE15_ImpEstResc6 = New DataColumn("CE15_ImpEstResc6", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc6)

            dcCE15_ImpEstResc7 = New DataColumn("CE15_ImpEstResc7", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc7)

            dcCE15_ImpEstResc8 = New DataColumn("CE15_ImpEstResc8", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc8)

            dcCE15_ImpEstResc9 = New DataColumn("CE15_ImpEstResc9", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc9)

            ' CE16_TotNaz, CE16_TotEst and CE16_Cred are stored columns with no expression.
            ' Nothing in this class computes them from the numbered series, so they hold whatever
            ' callers assign, or DBNull.
            dcCE16_TotNaz = New DataColumn("CE16_TotNaz", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_TotNaz)

            dcCE16_TotEst = New DataColumn("CE16_TotEst", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_TotEst)

            dcCE16_Cred = New DataColumn("CE16_Cred", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Cred)

            ' CE16_Flag is a Short with no range check, unlike Calcolo.
            dcCE16_Flag = New DataColumn("CE16_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Flag)

            dcCE16_ValRif = New DataColumn("CE16_ValRif", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_ValRif)

            dcCE16_Branch = New DataColumn("CE16_Branch", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Branch)

            ' The two _IIB columns close the main group; the _Acc group below comes after them in
            ' ordinal order.
            dcEccImpNaz_IIB = New DataColumn("EccImpNaz_IIB", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcEccImpNaz_IIB)

            dcEccImpEst_IIB = New DataColumn("EccImpEst_IIB", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcEccImpEst_IIB)


            ' Each _Acc column is a single value beside the numbered series with the same prefix,
            ' for example CE12_EccImpNazc_Acc beside CE12_EccImpNazc1 to c9. Nothing in this class
            ' links or totals them.
            dcCE12_EccImpNazc_Acc = New DataColumn("CE12_EccImpNazc_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE12_EccImpNazc_Acc)

            dcCE13_EccImpEstc_Acc = New DataColumn("CE13_EccImpEstc_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE13_EccImpEstc_Acc)

            dcCE14_ImpNazResc_Acc = New DataColumn("CE14_ImpNazResc_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE14_ImpNazResc_Acc)

            dcCE15_ImpEstResc_Acc = New DataColumn("CE15_ImpEstResc_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE15_ImpEstResc_Acc)

            dcCE16_TotNaz_Acc = New DataColumn("CE16_TotNaz_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_TotNaz_Acc)

            dcCE16_TotEst_Acc = New DataColumn("CE16_TotEst_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_TotEst_Acc)

            dcCE16_Cred_Acc = New DataColumn("CE16_Cred_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Cred_Acc)

            ' CE16_Flag_Acc is the only _Acc column of type Short, matching CE16_Flag; the other
            ' eleven are Long.
            dcCE16_Flag_Acc = New DataColumn("CE16_Flag_Acc", GetType(Short), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Flag_Acc)

            dcCE16_ValRif_Acc = New DataColumn("CE16_ValRif_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_ValRif_Acc)

            dcCE16_Branch_Acc = New DataColumn("CE16_Branch_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCE16_Branch_Acc)

            dcEccImpNaz_IIB_Acc = New DataColumn("EccImpNaz_IIB_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcEccImpNaz_IIB_Acc)

            dcEccImpEst_IIB_Acc = New DataColumn("EccImpEst_IIB_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcEccImpEst_IIB_Acc)


            ' At most 3 characters. As part of the primary key it cannot be null once the
            ' constraint is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3

            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Not nullable, but auto-increment fills it on every new row, so callers need not set
            ' it. In a freshly built table the first new row gets 1, the next 2, and so on; the
            ' counter belongs to this table instance.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1 give 1, 2, 3 and so on. If a row is added with Sys_Identity set
            ' explicitly above the counter, for example 10, the counter moves on and the next
            ' generated value is 11.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Not nullable and without a default value. A row whose Sys_NumDic was never assigned
            ' makes Rows.Add throw NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(dcSys_NumDic)

            ' The last argument makes this constraint the table's PrimaryKey, which Rows.Find in
            ' FindByKey depends on. ADO.NET also sets AllowDBNull to False on every column of a
            ' primary key, so ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and Sys_NumArc must
            ' all be assigned before a row is added. Sys_Identity is in the key and
            ' auto-increments, so two rows with the same three Chiave values and the same
            ' Sys_NumArc are still distinct. With EnforceConstraints on, adding a row with an
            ' existing five-column combination, or editing a row into one, throws
            ' ConstraintException.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_051", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' One field per column, 71 in all, declared in the same order as the columns are created.
        ''' InitClass assigns them on a new table, and InitVars assigns them on the deserialization
        ''' and Clone paths. The public accessors below simply return them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodEst As DataColumn
        Private dcDenom As DataColumn
        Private dcCodIdEst As DataColumn
        Private dcRipAutomatico As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCasiPar As DataColumn
        Private dcArt168 As DataColumn
        Private dcCE12_EccImpNazc1 As DataColumn
        Private dcCE12_EccImpNazc2 As DataColumn
        Private dcCE12_EccImpNazc3 As DataColumn
        Private dcCE12_EccImpNazc4 As DataColumn
        Private dcCE12_EccImpNazc5 As DataColumn
        Private dcCE12_EccImpNazc6 As DataColumn
        Private dcCE12_EccImpNazc7 As DataColumn
        Private dcCE12_EccImpNazc8 As DataColumn
        Private dcCE12_EccImpNazc9 As DataColumn
        Private dcCE13_EccImpEstc1 As DataColumn
        Private dcCE13_EccImpEstc2 As DataColumn
        Private dcCE13_EccImpEstc3 As DataColumn
        Private dcCE13_EccImpEstc4 As DataColumn
        Private dcCE13_EccImpEstc5 As DataColumn
        Private dcCE13_EccImpEstc6 As DataColumn
        Private dcCE13_EccImpEstc7 As DataColumn
        Private dcCE13_EccImpEstc8 As DataColumn
        Private dcCE13_EccImpEstc9 As DataColumn
        Private dcCE14_ImpNazResc2 As DataColumn
        Private dcCE14_ImpNazResc3 As DataColumn
        Private dcCE14_ImpNazResc4 As DataColumn
        Private dcCE14_ImpNazResc5 As DataColumn
        Private dcCE14_ImpNazResc6 As DataColumn
        Private dcCE14_ImpNazResc7 As DataColumn
        Private dcCE14_ImpNazResc8 As DataColumn
        Private dcCE14_ImpNazResc9 As DataColumn
        Private dcCE15_ImpEstResc2 As DataColumn
        Private dcCE15_ImpEstResc3 As DataColumn
        Private dcCE15_ImpEstResc4 As DataColumn
        Private dcCE15_ImpEstResc5 As DataColumn
        Private dcCE15_ImpEstResc6 As DataColumn
        Private dcCE15_ImpEstResc7 As DataColumn
        Private dcCE15_ImpEstResc8 As DataColumn
        Private dcCE15_ImpEstResc9 As DataColumn
        Private dcCE16_TotNaz As DataColumn
        Private dcCE16_TotEst As DataColumn
        Private dcCE16_Cred As DataColumn
        Private dcCE16_Flag As DataColumn
        Private dcCE16_ValRif As DataColumn
        Private dcCE16_Branch As DataColumn
        Private dcEccImpNaz_IIB As DataColumn
        Private dcEccImpEst_IIB As DataColumn

        Private dcCE12_EccImpNazc_Acc As DataColumn
        Private dcCE13_EccImpEstc_Acc As DataColumn
        Private dcCE14_ImpNazResc_Acc As DataColumn
        Private dcCE15_ImpEstResc_Acc As DataColumn
        Private dcCE16_TotNaz_Acc As DataColumn
        Private dcCE16_TotEst_Acc As DataColumn
        Private dcCE16_Cred_Acc As DataColumn
        Private dcCE16_Flag_Acc As DataColumn
        Private dcCE16_ValRif_Acc As DataColumn
        Private dcCE16_Branch_Acc As DataColumn
        Private dcEccImpNaz_IIB_Acc As DataColumn
        Private dcEccImpEst_IIB_Acc As DataColumn

        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Accessors"


        ''' <summary>
        ''' The column accessors return the fields bound by InitClass or InitVars. Each one is
        ''' Nothing if its column was absent from a loaded schema.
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
                ' The accessors return the live column object, not a copy. Setting a property on
                ' it, such as MaxLength or AllowDBNull, changes this table for every row.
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

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                ' CodEstColumn and DenomColumn carry the "PK" entry in their ExtendedProperties,
                ' which code holding the column can read; CodIdEstColumn does not.
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return dcDenom
            End Get
        End Property

        Public ReadOnly Property CodIdEstColumn() As DataColumn
            Get
                Return dcCodIdEst
            End Get
        End Property

        Public ReadOnly Property RipAutomaticoColumn() As DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property Art168Column() As DataColumn
            Get
                Return dcArt168
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc1Column() As DataColumn
            Get
                ' The CE12 to CE15 accessors follow one pattern, one per column, with the same
                ' gaps as the columns: there is nothing for c1 in CE14 or CE15.
                Return dcCE12_EccImpNazc1
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc2Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc2
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc3Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc3
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc4Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc4
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc5Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc5
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc6Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc6
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc7Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc7
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc8Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc8
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc9Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc9
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc1Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc1
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc2Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc2
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc3Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc3
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc4Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc4
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc5Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc5
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc6Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc6
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc7Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc7
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc8Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc8
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc9Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc9
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc2Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc2
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc3Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc3
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc4Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc4
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc5Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc5
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc6Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc6
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc7Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc7
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc8Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc8
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc9Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc9
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc2Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc2
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc3Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc3
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc4Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc4
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc5Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc5
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc6Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc6
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc7Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc7
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc8Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc8
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc9Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc9
            End Get
        End Property

        Public ReadOnly Property CE16_TotNazColumn() As DataColumn
            Get
                ' The CE16 and _IIB accessors expose single columns; CE16_FlagColumn is the only
                ' Short among them.
                Return dcCE16_TotNaz
            End Get
        End Property

        Public ReadOnly Property CE16_TotEstColumn() As DataColumn
            Get
                Return dcCE16_TotEst
            End Get
        End Property

        Public ReadOnly Property CE16_CredColumn() As DataColumn
            Get
                Return dcCE16_Cred
            End Get
        End Property

        Public ReadOnly Property CE16_FlagColumn() As DataColumn
            Get
                Return dcCE16_Flag
            End Get
        End Property

        Public ReadOnly Property CE16_ValRifColumn() As DataColumn
            Get
                Return dcCE16_ValRif
            End Get
        End Property

        Public ReadOnly Property CE16_BranchColumn() As DataColumn
            Get
                Return dcCE16_Branch
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIBColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIB
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIBColumn() As DataColumn
            Get
                Return dcEccImpEst_IIB
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc_AccColumn() As DataColumn
            Get
                ' The _Acc accessors return the twelve _Acc columns in the order they were
                ' created.
                Return dcCE12_EccImpNazc_Acc
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc_AccColumn() As DataColumn
            Get
                Return dcCE13_EccImpEstc_Acc
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc_AccColumn() As DataColumn
            Get
                Return dcCE14_ImpNazResc_Acc
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc_AccColumn() As DataColumn
            Get
                Return dcCE15_ImpEstResc_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_TotNaz_AccColumn() As DataColumn
            Get
                Return dcCE16_TotNaz_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_TotEst_AccColumn() As DataColumn
            Get
                Return dcCE16_TotEst_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_Cred_AccColumn() As DataColumn
            Get
                Return dcCE16_Cred_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_Flag_AccColumn() As DataColumn
            Get
                Return dcCE16_Flag_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_ValRif_AccColumn() As DataColumn
            Get
                Return dcCE16_ValRif_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_Branch_AccColumn() As DataColumn
            Get
                Return dcCE16_Branch_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIB_AccColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIB_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIB_AccColumn() As DataColumn
            Get
                Return dcEccImpEst_IIB_Acc
            End Get
        End Property


        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Sys_NumArcColumn and Sys_IdentityColumn are key columns, so their AllowDBNull
                ' reads False once the primary key is in place.
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' AutoIncrementSeed and AutoIncrementStep read through this column are 1 on a
                ' table built by InitClass. On a table rebuilt from a schema, they are whatever
                ' that schema stated.
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                ' Sys_NumDicColumn reports AllowDBNull False. The setting is made explicitly in
                ' InitClass, since this column is not part of the key.
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows in the Deleted state; they stay in Rows until
        ''' changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based over Rows. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_051Row
            Get
                ' Index 0 is the first row in Rows, which follows insertion order;
                ' Remove_740_051Row shifts later rows down by one. The cast holds because
                ' NewRowFromBuilder creates every row as _740_051Row.
                Return CType(Rows(index), _740_051Row)
            End Get
        End Property

#End Region

#Region "Clone"

        ''' <summary>
        ''' The base Clone copies the structure into a new instance. InitVars then binds this
        ''' class's column fields to the clone's own columns by name, so the clone's typed accessors
        ''' do not refer to the original's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_051DataTable = CType(MyBase.Clone(), _740_051DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region "New Row"

        ''' <summary>
        ''' NewRow takes the next Sys_Identity value when the row is created. A row that is created
        ''' and never added still uses up a number, and the next row gets the value after it.
        ''' </summary>
        Public Function New_740_051Row() As _740_051Row
            ' Returns a detached row of this table's type. It becomes part of the table only
            ' through Add_740_051Row. The cast succeeds because NewRowFromBuilder creates
            ' _740_051Row instances.
            Return CType(NewRow(), _740_051Row)
        End Function

#End Region

#Region "Remove Row"

        ''' <summary>
        ''' Passing a row that is not in this table makes Rows.Remove throw.
        ''' </summary>
        Public Sub Remove_740_051Row(ByVal row As _740_051Row)
            ' DataRowCollection.Remove deletes the row and accepts the change at once, so the row
            ' leaves the table without passing through the Deleted state. GetChanges and an
            ' adapter update will not see it as a deletion. A removal that must reach storage
            ' needs the row's Delete method, which keeps the row in the Deleted state until
            ' changes are accepted.
            Rows.Remove(row)
        End Sub

#End Region


#Region "Add Row"

        ''' <summary>
        ''' After a successful add, the row's RowState is Added, and it stays so until
        ''' AcceptChanges. The unique-key check runs here only while EnforceConstraints is True.
        ''' With it False, duplicates are accepted, and turning it back on then throws
        ''' ConstraintException.
        ''' </summary>
        Public Sub Add_740_051Row(ByVal row As _740_051Row)
            ' Throws ConstraintException when the five-column key is already present. Throws
            ' NoNullAllowedException when a non-nullable column such as Sys_NumDic, or a key
            ' column, is unset. Throws ArgumentException when the row already belongs to a table.
            Rows.Add(row)
        End Sub

#End Region


        ''' <summary>
        ''' Yields the rows as Object. For Each can cast them to _740_051Row because every row comes
        ''' from NewRowFromBuilder. Adding or removing rows while enumerating makes the enumerator
        ''' throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
            Implements System.Collections.IEnumerable.GetEnumerator

            ' Rows come back in Item's order, index 0 first, including rows in the Deleted state.
            ' Reading a typed property of such a row throws DeletedRowInaccessibleException.
            Return Rows.GetEnumerator()

        End Function


        ''' <summary>
        ''' Makes every row this table creates an _740_051Row, including rows produced while loading
        ''' or merging data. The casts in Item, New_740_051Row and FindByKey depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_051Row(builder)

        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, for example the
        ''' array returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_051Row)

        End Function

#Region "Find"

        ''' <summary>
        ''' Pass the values in the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches. Rows.Find
        ''' needs a primary key; on a table without one it throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_051Row
            ' The key values are packed into an Object array in PrimaryKey order. For example,
            ' FindByKey("0001", "A01", "B01", "001", 5) returns the row whose five key columns
            ' hold exactly those values, or Nothing. String parts compare according to the table's
            ' CaseSensitive setting, which is False by default, so "a01" would also match "A01".
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_051Row)
        End Function

#End Region

    End Class

#End Region

#Region " RowClass "

    ''' <summary>
    ''' Typed row for table 740_051. Each property reads and writes its column through the
    ''' DataRowBase helpers, passing the column name together with the current value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_051Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Costructors "


        ''' <summary>
        ''' Table is the table whose builder created this row. The typed reference is cached so that
        ''' each property can reach its column without a cast.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The table passes its DataRowBuilder when it creates a row, through NewRow or while
            ' loading or merging data. The constructor is Friend, so code outside the assembly
            ' gets rows only that way.
            MyBase.New(rb)
            ' The base constructor has already set Table from the builder, so it can be read here.
            ' A DataRow stays with the table it was built for, so this cached reference stays
            ' valid for the row's whole life.
            dt740_051 = CType(Table, _740_051DataTable)
        End Sub

#End Region

#Region " Columns access "

        ''' <summary>
        ''' Set once in the constructor and read by every property. Each property reaches its column
        ''' through the table's accessor rather than through a field of the row.
        ''' </summary>
        Private dt740_051 As _740_051DataTable

#End Region

#Region "Properties"

        Public Property FLAG() As String
            Get
                ' Each property reads the column twice through the table's accessor: once for the
                ' value, via the row indexer Me(column), and once for the ColumnName handed to the
                ' helper with it. For a row in the Deleted state, Me(column) throws
                ' DeletedRowInaccessibleException before the helper is reached.
                Return GetFieldString(Me(dt740_051.FLAGColumn), dt740_051.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The string setters pass the value on with no trimming or length check of their
                ' own, so the column's MaxLength is the only length limit that applies. The
                ' current value, read through Me(column), goes along as the first argument.
                SetField(Me(dt740_051.FLAGColumn), Value, dt740_051.FLAGColumn.ColumnName)
            End Set

        End Property


        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_051.DatVarColumn), dt740_051.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.DatVarColumn), Value, dt740_051.DatVarColumn.ColumnName)
            End Set

        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_051.OraVarColumn), dt740_051.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.OraVarColumn), Value, dt740_051.OraVarColumn.ColumnName)
            End Set

        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_051.FlagEditColumn), dt740_051.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.FlagEditColumn), Value, dt740_051.FlagEditColumn.ColumnName)
            End Set

        End Property


        Public Property ChiavePadreDic() As String
            Get
                ' ChiavePadreDic is a key column. Changing it on a row already in the table
                ' rechecks the five-column key. A combination that another row already holds
                ' throws ConstraintException while EnforceConstraints is True.
                Return GetFieldString(Me(dt740_051.ChiavePadreDicColumn), dt740_051.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.ChiavePadreDicColumn), Value, dt740_051.ChiavePadreDicColumn.ColumnName)
            End Set

        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_051.ChiavePadreCustomColumn), dt740_051.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' ChiavePadreCustom is a key column too, with the same consequences on change as
                ' ChiavePadreDic.
                SetField(Me(dt740_051.ChiavePadreCustomColumn), Value, dt740_051.ChiavePadreCustomColumn.ColumnName)
            End Set

        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_051.ChiaveCustomColumn), dt740_051.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' ChiaveCustom completes the three string parts of the key that come before
                ' Sys_NumArc in FindByKey.
                SetField(Me(dt740_051.ChiaveCustomColumn), Value, dt740_051.ChiaveCustomColumn.ColumnName)
            End Set

        End Property


        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt740_051.CodEstColumn), dt740_051.CodEstColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Changing CodEst never touches the unique constraint, because CodEst is outside
                ' the primary key.
                SetField(Me(dt740_051.CodEstColumn), Value, dt740_051.CodEstColumn.ColumnName)
            End Set

        End Property


        Public Property Denom() As String
            Get
                Return GetFieldString(Me(dt740_051.DenomColumn), dt740_051.DenomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.DenomColumn), Value, dt740_051.DenomColumn.ColumnName)
            End Set

        End Property


        Public Property CodIdEst() As String
            Get
                Return GetFieldString(Me(dt740_051.CodIdEstColumn), dt740_051.CodIdEstColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.CodIdEstColumn), Value, dt740_051.CodIdEstColumn.ColumnName)
            End Set

        End Property


        Public Property RipAutomatico() As String
            Get
                Return GetFieldString(Me(dt740_051.RipAutomaticoColumn), dt740_051.RipAutomaticoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' RipAutomatico has the "PK" mark but, like CodEst, it is outside the primary key;
                ' the setter stores any one-character string.
                SetField(Me(dt740_051.RipAutomaticoColumn), Value, dt740_051.RipAutomaticoColumn.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' Only this typed setter limits Calcolo to 0 or 1. The column itself has no such rule, so
        ''' a value written through the row indexer, or loaded from storage or XML, is not checked.
        ''' A row whose Calcolo was never assigned holds DBNull in this column.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt740_051.CalcoloColumn), dt740_051.CalcoloColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)

                ' The check is a substring test on the decimal text of the value. The only Short
                ' values whose text appears inside "0|1" are 0 and 1, so exactly those two pass.
                ' For example, 10 gives "10" and -1 gives "-1", and both are rejected. A rejected
                ' value shows a message box, leaves the stored value as it was and returns without
                ' an exception. A caller that needs to know whether the write happened has to read
                ' the property back.
                If Not "0|1".Contains(Value.ToString) Then
                    ' MsgBox is modal, so the setter does not return until the user closes the
                    ' box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_051", Value.ToString))

                Else
                    ' Reached only for 0 and 1, so whenever the last write went through this
                    ' setter, the column holds one of those two values. For example, setting 1
                    ' stores 1, and a later attempt to set 2 leaves the 1 in place.
                    SetField(Me(dt740_051.CalcoloColumn), Value, dt740_051.CalcoloColumn.ColumnName)

                End If

            End Set

        End Property


        Public Property CasiPar() As String
            Get
                Return GetFieldString(Me(dt740_051.CasiParColumn), dt740_051.CasiParColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.CasiParColumn), Value, dt740_051.CasiParColumn.ColumnName)
            End Set

        End Property


        Public Property Art168() As String
            Get
                Return GetFieldString(Me(dt740_051.Art168Column), dt740_051.Art168Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_051.Art168Column), Value, dt740_051.Art168Column.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' The plain getter always passes False as the third argument; the read-only overload below
        ''' lets the caller choose. Both read the same column. The setter has no range check, so any
        ''' Long is stored.
        ''' </summary>
        Public Property CE12_EccImpNazc1() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc1Column), dt740_051.CE12_EccImpNazc1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' Values go in unchanged, including zero and negatives. Whatever bolNegative does
                ' when reading, no sign handling happens on write.
                SetField(Me(dt740_051.CE12_EccImpNazc1Column), Value, dt740_051.CE12_EccImpNazc1Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The overload is chosen by passing an argument, as in CE12_EccImpNazc1(True). It has no
        ''' setter; writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CE12_EccImpNazc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc1Column), dt740_051.CE12_EccImpNazc1Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CE12_EccImpNazc2 to c9 repeat the c1 pattern: a read-write property that reads with
        ''' False, plus a read-only overload that passes the caller's bolNegative, both on the same
        ''' column.
        ''' </summary>
        Public Property CE12_EccImpNazc2() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc2Column), dt740_051.CE12_EccImpNazc2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc2Column), Value, dt740_051.CE12_EccImpNazc2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc2Column), dt740_051.CE12_EccImpNazc2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc3() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc3Column), dt740_051.CE12_EccImpNazc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc3Column), Value, dt740_051.CE12_EccImpNazc3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc3Column), dt740_051.CE12_EccImpNazc3Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc4() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc4Column), dt740_051.CE12_EccImpNazc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc4Column), Value, dt740_051.CE12_EccImpNazc4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc4Column), dt740_051.CE12_EccImpNazc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc5() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc5Column), dt740_051.CE12_EccImpNazc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc5Column), Value, dt740_051.CE12_EccImpNazc5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc5Column), dt740_051.CE12_EccImpNazc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc6() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc6Column), dt740_051.CE12_EccImpNazc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc6Column), Value, dt740_051.CE12_EccImpNazc6Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc6Column), dt740_051.CE12_EccImpNazc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc7() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc7Column), dt740_051.CE12_EccImpNazc7Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc7Column), Value, dt740_051.CE12_EccImpNazc7Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc7Column), dt740_051.CE12_EccImpNazc7Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc8() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc8Column), dt740_051.CE12_EccImpNazc8Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc8Column), Value, dt740_051.CE12_EccImpNazc8Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc8Column), dt740_051.CE12_EccImpNazc8Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc9() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc9Column), dt740_051.CE12_EccImpNazc9Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc9Column), Value, dt740_051.CE12_EccImpNazc9Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc9Column), dt740_051.CE12_EccImpNazc9Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc1() As Long
            Get
                ' CE13 follows CE12 exactly, with nine pairs from c1 to c9, each on its own
                ' column.
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc1Column), dt740_051.CE13_EccImpEstc1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc1Column), Value, dt740_051.CE13_EccImpEstc1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc1Column), dt740_051.CE13_EccImpEstc1Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc2() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc2Column), dt740_051.CE13_EccImpEstc2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc2Column), Value, dt740_051.CE13_EccImpEstc2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc2Column), dt740_051.CE13_EccImpEstc2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc3() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc3Column), dt740_051.CE13_EccImpEstc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc3Column), Value, dt740_051.CE13_EccImpEstc3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc3Column), dt740_051.CE13_EccImpEstc3Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc4() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc4Column), dt740_051.CE13_EccImpEstc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc4Column), Value, dt740_051.CE13_EccImpEstc4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc4Column), dt740_051.CE13_EccImpEstc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc5() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc5Column), dt740_051.CE13_EccImpEstc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc5Column), Value, dt740_051.CE13_EccImpEstc5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc5Column), dt740_051.CE13_EccImpEstc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc6() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc6Column), dt740_051.CE13_EccImpEstc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc6Column), Value, dt740_051.CE13_EccImpEstc6Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc6Column), dt740_051.CE13_EccImpEstc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc7() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc7Column), dt740_051.CE13_EccImpEstc7Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc7Column), Value, dt740_051.CE13_EccImpEstc7Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc7Column), dt740_051.CE13_EccImpEstc7Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc8() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc8Column), dt740_051.CE13_EccImpEstc8Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc8Column), Value, dt740_051.CE13_EccImpEstc8Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc8Column), dt740_051.CE13_EccImpEstc8Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc9() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc9Column), dt740_051.CE13_EccImpEstc9Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc9Column), Value, dt740_051.CE13_EccImpEstc9Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc9Column), dt740_051.CE13_EccImpEstc9Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' There is no c1 property in this series, matching the columns.
        ''' </summary>
        Public Property CE14_ImpNazResc2() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc2Column), dt740_051.CE14_ImpNazResc2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc2Column), Value, dt740_051.CE14_ImpNazResc2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc2Column), dt740_051.CE14_ImpNazResc2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc3() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc3Column), dt740_051.CE14_ImpNazResc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc3Column), Value, dt740_051.CE14_ImpNazResc3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc3Column), dt740_051.CE14_ImpNazResc3Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc4() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc4Column), dt740_051.CE14_ImpNazResc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc4Column), Value, dt740_051.CE14_ImpNazResc4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc4Column), dt740_051.CE14_ImpNazResc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc5() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc5Column), dt740_051.CE14_ImpNazResc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc5Column), Value, dt740_051.CE14_ImpNazResc5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc5Column), dt740_051.CE14_ImpNazResc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc6() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc6Column), dt740_051.CE14_ImpNazResc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc6Column), Value, dt740_051.CE14_ImpNazResc6Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc6Column), dt740_051.CE14_ImpNazResc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc7() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc7Column), dt740_051.CE14_ImpNazResc7Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc7Column), Value, dt740_051.CE14_ImpNazResc7Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc7Column), dt740_051.CE14_ImpNazResc7Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc8() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc8Column), dt740_051.CE14_ImpNazResc8Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc8Column), Value, dt740_051.CE14_ImpNazResc8Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc8Column), dt740_051.CE14_ImpNazResc8Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc9() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc9Column), dt740_051.CE14_ImpNazResc9Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc9Column), Value, dt740_051.CE14_ImpNazResc9Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc9Column), dt740_051.CE14_ImpNazResc9Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CE15, like CE14, starts at c2, so it has eight pairs, c2 to c9.
        ''' </summary>
        Public Property CE15_ImpEstResc2() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc2Column), dt740_051.CE15_ImpEstResc2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc2Column), Value, dt740_051.CE15_ImpEstResc2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc2Column), dt740_051.CE15_ImpEstResc2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc3() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc3Column), dt740_051.CE15_ImpEstResc3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc3Column), Value, dt740_051.CE15_ImpEstResc3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc3Column), dt740_051.CE15_ImpEstResc3Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc4() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc4Column), dt740_051.CE15_ImpEstResc4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc4Column), Value, dt740_051.CE15_ImpEstResc4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc4Column), dt740_051.CE15_ImpEstResc4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc5() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc5Column), dt740_051.CE15_ImpEstResc5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc5Column), Value, dt740_051.CE15_ImpEstResc5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc5Column), dt740_051.CE15_ImpEstResc5Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc6() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc6Column), dt740_051.CE15_ImpEstResc6Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc6Column), Value, dt740_051.CE15_ImpEstResc6Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc6Column), dt740_051.CE15_ImpEstResc6Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc7() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc7Column), dt740_051.CE15_ImpEstResc7Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc7Column), Value, dt740_051.CE15_ImpEstResc7Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc7Column), dt740_051.CE15_ImpEstResc7Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc8() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc8Column), dt740_051.CE15_ImpEstResc8Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc8Column), Value, dt740_051.CE15_ImpEstResc8Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc8Column), dt740_051.CE15_ImpEstResc8Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc9() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc9Column), dt740_051.CE15_ImpEstResc9Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc9Column), Value, dt740_051.CE15_ImpEstResc9Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc9Column), dt740_051.CE15_ImpEstResc9Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_TotNaz() As Long
            Get
                ' Reading CE16_TotNaz returns the stored column value only; it is not computed
                ' from the CE12 to CE15 properties.
                Return GetFieldlong(Me(dt740_051.CE16_TotNazColumn), dt740_051.CE16_TotNazColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_TotNazColumn), Value, dt740_051.CE16_TotNazColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_TotNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotNazColumn), dt740_051.CE16_TotNazColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_TotEst() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotEstColumn), dt740_051.CE16_TotEstColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_TotEstColumn), Value, dt740_051.CE16_TotEstColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_TotEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotEstColumn), dt740_051.CE16_TotEstColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_Cred() As Long
            Get
                ' CE16_Cred is likewise a stored value that callers write themselves; nothing here
                ' derives it.
                Return GetFieldlong(Me(dt740_051.CE16_CredColumn), dt740_051.CE16_CredColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_CredColumn), Value, dt740_051.CE16_CredColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_CredColumn), dt740_051.CE16_CredColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' The Short flags have no overload with bolNegative, and their setters store any value
        ''' unchecked.
        ''' </summary>
        Public Property CE16_Flag() As Short
            Get
                Return GetFieldShort(Me(dt740_051.CE16_FlagColumn), dt740_051.CE16_FlagColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                SetField(Me(dt740_051.CE16_FlagColumn), Value, dt740_051.CE16_FlagColumn.ColumnName)
            End Set

        End Property


        Public Property CE16_ValRif() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_ValRifColumn), dt740_051.CE16_ValRifColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_ValRifColumn), Value, dt740_051.CE16_ValRifColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_ValRif(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_ValRifColumn), dt740_051.CE16_ValRifColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_Branch() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_BranchColumn), dt740_051.CE16_BranchColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_BranchColumn), Value, dt740_051.CE16_BranchColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_Branch(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_BranchColumn), dt740_051.CE16_BranchColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EccImpNaz_IIB() As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpNaz_IIBColumn), dt740_051.EccImpNaz_IIBColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.EccImpNaz_IIBColumn), Value, dt740_051.EccImpNaz_IIBColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccImpNaz_IIB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpNaz_IIBColumn), dt740_051.EccImpNaz_IIBColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EccImpEst_IIB() As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpEst_IIBColumn), dt740_051.EccImpEst_IIBColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.EccImpEst_IIBColumn), Value, dt740_051.EccImpEst_IIBColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccImpEst_IIB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpEst_IIBColumn), dt740_051.EccImpEst_IIBColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE12_EccImpNazc_Acc() As Long
            Get
                ' Each _Acc property has the same pair of read-write property and bolNegative
                ' overload as the columns it sits beside. The exception is CE16_Flag_Acc, which is
                ' a Short without an overload.
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc_AccColumn), dt740_051.CE12_EccImpNazc_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE12_EccImpNazc_AccColumn), Value, dt740_051.CE12_EccImpNazc_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE12_EccImpNazc_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE12_EccImpNazc_AccColumn), dt740_051.CE12_EccImpNazc_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE13_EccImpEstc_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc_AccColumn), dt740_051.CE13_EccImpEstc_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE13_EccImpEstc_AccColumn), Value, dt740_051.CE13_EccImpEstc_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE13_EccImpEstc_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE13_EccImpEstc_AccColumn), dt740_051.CE13_EccImpEstc_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE14_ImpNazResc_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc_AccColumn), dt740_051.CE14_ImpNazResc_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE14_ImpNazResc_AccColumn), Value, dt740_051.CE14_ImpNazResc_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE14_ImpNazResc_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE14_ImpNazResc_AccColumn), dt740_051.CE14_ImpNazResc_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE15_ImpEstResc_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc_AccColumn), dt740_051.CE15_ImpEstResc_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE15_ImpEstResc_AccColumn), Value, dt740_051.CE15_ImpEstResc_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE15_ImpEstResc_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE15_ImpEstResc_AccColumn), dt740_051.CE15_ImpEstResc_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_TotNaz_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotNaz_AccColumn), dt740_051.CE16_TotNaz_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_TotNaz_AccColumn), Value, dt740_051.CE16_TotNaz_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_TotNaz_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotNaz_AccColumn), dt740_051.CE16_TotNaz_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_TotEst_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotEst_AccColumn), dt740_051.CE16_TotEst_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_TotEst_AccColumn), Value, dt740_051.CE16_TotEst_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_TotEst_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_TotEst_AccColumn), dt740_051.CE16_TotEst_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_Cred_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_Cred_AccColumn), dt740_051.CE16_Cred_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_Cred_AccColumn), Value, dt740_051.CE16_Cred_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_Cred_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_Cred_AccColumn), dt740_051.CE16_Cred_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_Flag_Acc() As Short
            Get
                ' Read with GetFieldShort, as for CE16_Flag, and written without a range check.
                Return GetFieldShort(Me(dt740_051.CE16_Flag_AccColumn), dt740_051.CE16_Flag_AccColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                SetField(Me(dt740_051.CE16_Flag_AccColumn), Value, dt740_051.CE16_Flag_AccColumn.ColumnName)
            End Set

        End Property


        Public Property CE16_ValRif_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_ValRif_AccColumn), dt740_051.CE16_ValRif_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_ValRif_AccColumn), Value, dt740_051.CE16_ValRif_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_ValRif_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_ValRif_AccColumn), dt740_051.CE16_ValRif_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CE16_Branch_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_Branch_AccColumn), dt740_051.CE16_Branch_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.CE16_Branch_AccColumn), Value, dt740_051.CE16_Branch_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CE16_Branch_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.CE16_Branch_AccColumn), dt740_051.CE16_Branch_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EccImpNaz_IIB_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpNaz_IIB_AccColumn), dt740_051.EccImpNaz_IIB_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.EccImpNaz_IIB_AccColumn), Value, dt740_051.EccImpNaz_IIB_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccImpNaz_IIB_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpNaz_IIB_AccColumn), dt740_051.EccImpNaz_IIB_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EccImpEst_IIB_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpEst_IIB_AccColumn), dt740_051.EccImpEst_IIB_AccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt740_051.EccImpEst_IIB_AccColumn), Value, dt740_051.EccImpEst_IIB_AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccImpEst_IIB_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_051.EccImpEst_IIB_AccColumn), dt740_051.EccImpEst_IIB_AccColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Part of the primary key. Changing it on a row changes the key that FindByKey needs.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_051.Sys_NumArcColumn), dt740_051.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Sys_NumArc is a key column. Changing it on a row already in the table rechecks
                ' the five-column key, as a change to ChiavePadreDic does.
                SetField(Me(dt740_051.Sys_NumArcColumn), Value, dt740_051.Sys_NumArcColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Sys_Identity is part of the primary key. Assigning a value that another row already has
        ''' together with the same other four key values throws ConstraintException. Changing it
        ''' also changes the key that FindByKey must be given.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' A row from New_740_051Row already holds its auto-increment number, so this can
                ' be read before the row is added to the table.
                Return GetFieldInt(Me(dt740_051.Sys_IdentityColumn), dt740_051.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                SetField(Me(dt740_051.Sys_IdentityColumn), Value, dt740_051.Sys_IdentityColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Must be assigned before the row is added; the column does not allow DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' On a row whose Sys_NumDic was never assigned, the helper receives DBNull, since
                ' the column has no default.
                Return GetFieldInt(Me(dt740_051.Sys_NumDicColumn), dt740_051.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                ' Assigning here before Add_740_051Row is what lets the row pass the column's
                ' AllowDBNull check.
                SetField(Me(dt740_051.Sys_NumDicColumn), Value, dt740_051.Sys_NumDicColumn.ColumnName)
            End Set

        End Property

#End Region


    End Class

#End Region

End Class

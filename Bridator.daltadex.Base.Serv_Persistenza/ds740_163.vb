' Defines a typed ADO.NET DataSet holding a single table, "740_163", together with its typed table
' class and typed row class. The dataset builds its schema either from scratch, through InitClass,
' or during deserialization, by rebuilding it from the stored XML schema and then restoring the
' rows. Each time the Tables collection is rebuilt, InitVars must run to re-point the cached table
' field. The table's own InitVars then re-points its column fields. Typed row properties read and
' write cells through base-class helpers, passing the column object and its name, and a few
' setters reject values outside a fixed list before storing.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable is needed for the protected serialization constructor below to be used.
''' DebuggerStepThrough makes the debugger step over this class's code, so breakpoints inside it are
''' skipped when stepping.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_163
	Inherits DataSetBase

#Region "Fields"
	''' <summary>
	''' Cached reference to the one typed table. InitClass sets it for a fresh instance and InitVars
	''' sets it after any rebuild of Tables. If it is not refreshed, the _740_163 accessor returns a
	''' table that is no longer in this dataset.
	''' </summary>
	Private dt740_163 As _740_163DataTable
#End Region

	''' <summary>
	''' Builds an empty dataset whose schema comes entirely from InitClass: one table with every
	''' column and the six-column unique key.
	''' </summary>
	Public Sub New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path. The parameterless base constructor runs implicitly, then the schema is
	''' rebuilt from the "XmlSchema" entry, and only after that are the rows restored, so each
	''' incoming row lands in a table that already has typed columns and typed rows. The order
	''' schema, then InitVars, then GetSerializationData must be kept.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' SerializationInfo.GetValue throws when the entry is absent. The Else branch below
		' therefore only handles an entry that was stored as Nothing.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not strSchema Is Nothing Then
			Dim ds As System.Data.DataSet = New DataSet()
			' Parses only the schema into a throwaway DataSet, with no rows. Its tables serve as
			' templates for names, columns and constraints.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			' If the stored schema has no table under this name, nothing is added here. InitVars
			' later finds no table and leaves dt740_163 as Nothing, so the accessor returns
			' Nothing.
			If Not ds.Tables("740_163") Is Nothing Then
				' The table constructor that takes a DataTable copies only its name, not its
				' columns. The typed table is therefore added empty, and its columns arrive
				' through the Merge below.
				Tables.Add(New _740_163DataTable(ds.Tables("740_163")))
			End If

			' The name and EnforceConstraints are copied before merging, so that constraint
			' checking during the merge and afterwards follows the stored setting rather than the
			' default.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merging with MissingSchemaAction.Add copies the columns and constraints of the
			' template tables into the matching typed table by name, filling the empty typed table
			' added above. preserveChanges is False. The template holds no rows, so the merge
			' carries schema only.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Runs after Merge so that the lookups by name inside both InitVars methods find the
			' merged columns. Called any earlier, every column field would be Nothing.
			Me.InitVars()
		Else
			' With no schema string there is nothing to rebuild from, so the default schema is
			' created as for a new instance.
			Me.InitClass()
		End If
		' Reads the serialized row data held in info into the tables prepared above. It runs in
		' both branches, so rows are restored whether the schema came from the stream or from
		' InitClass.
		Me.GetSerializationData(info, context)
	End Sub

#Region "Methods"

	''' <summary>
	''' Re-points dt740_163 at the table currently registered as "740_163". The CType cast throws if
	''' a table with that name exists but is not the typed class. When the table is absent, the
	''' field becomes Nothing and the table-level refresh is skipped. It is called after
	''' deserialization and after Clone.
	''' </summary>
	Friend Overloads Sub InitVars()
		dt740_163 = CType(Tables("740_163"), _740_163DataTable)

		If Not dt740_163 Is Nothing Then
			' The dataset-level refresh also rebinds the table's column fields. Tables copied by
			' the base DataSet clone are therefore covered even if they never passed through the
			' table's own Clone override.
			dt740_163.InitVars()
		End If
	End Sub

	''' <summary>
	''' Creates the default schema. With EnforceConstraints True, the table's unique key is checked
	''' as rows are added or changed, instead of only when checking is switched on later.
	''' </summary>
	Private Overloads Sub InitClass()
		DataSetName = "ds740_163"
		EnforceConstraints = True

		' The parameterless table constructor calls the table's InitClass, so this table arrives
		' with all columns and the key constraint already in place.
		dt740_163 = New _740_163DataTable()
		Tables.Add(dt740_163)
	End Sub

	''' <summary>
	''' Returning False stops property-based and design-time serialization from persisting the
	''' Tables collection. The table is instead rebuilt by InitClass or by the serialization
	''' constructor.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same as for Tables: the Relations collection is not persisted as a property. This dataset
	''' defines no relations of its own.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly. A table of a class
	''' derived from objtype does not match, because Type equality is compared and not
	''' assignability. When objtype names a type that does not derive from DataTableBase, a matching
	''' table would fail the CType cast with an InvalidCastException.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim dt As System.Data.DataTable
		For Each dt In Me.Tables
			' Example: passing GetType(_740_163DataTable) matches the typed table created by
			' InitClass. Passing GetType(DataTable) matches nothing here, because the typed
			' table's runtime type is the derived class.
			If (Object.Equals(dt.GetType(), objtype)) Then
				Return CType(dt, DataTableBase)
			End If
		Next

		' Nothing is returned when no table matches, including when Tables is empty. Callers must
		' test for Nothing.
		Return Nothing
	End Function
#End Region

#Region "Accessors"

	''' <summary>
	''' Typed access to the single table. The value can be Nothing after deserializing a schema that
	''' lacks the "740_163" table.
	''' </summary>
	Public ReadOnly Property _740_163() As _740_163DataTable
		Get
			Return dt740_163
		End Get
	End Property

#End Region

	''' <summary>
	''' The base DataSet clone creates a new instance of this class and fills it with copies of this
	''' schema, without rows. The field set by the new instance's own constructor may then point at
	''' a table that is no longer in its collection, so InitVars re-reads it by name before the
	''' clone is returned.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_163 = CType(MyBase.Clone, ds740_163)
		' Skipping this call would leave the clone's _740_163 accessor and its column fields
		' referring to objects outside the clone.
		cln.InitVars()
		Return cln
	End Function

#Region "Tabelle"

	''' <summary>
	''' Typed table. It owns one DataColumn field per column, exposes each field through a read-only
	''' property, creates _740_163Row instances in place of plain DataRows, and declares a
	''' six-column primary key used by FindByKey. Enumerating it yields its rows, which makes For
	''' Each over the table possible.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_163DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region "Columns"

		''' <summary>
		''' Column fields. InitClass fills them when the table is built from scratch. InitVars fills
		''' them by name after the Columns collection is replaced through a merge or a clone. Row
		''' properties reach every cell through these fields, so a field left as Nothing makes the
		''' matching row property fail.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiavePadreMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCodFis As DataColumn
		Private dcInserimentoDati As DataColumn
		Private dcCalcolo As DataColumn
		Private dcSecondoRigoRiduz As DataColumn
		Private dcTipoIscritto As DataColumn
		Private dcCodiceINPS As DataColumn
		Private dcQuotaComp As DataColumn
		Private dcRedCPB As DataColumn
		Private dcRedMistaCPB As DataColumn
		Private dcRedEffettivo As DataColumn
		Private dcPerDal As DataColumn
		Private dcPerAl As DataColumn
		Private dcNoAnz As DataColumn
		Private dcTipo As DataColumn
		Private dcDecDal As DataColumn
		Private dcDecAl As DataColumn
		Private dcRed As DataColumn
		Private dcRedMin As DataColumn
		Private dcIvsMin As DataColumn
		Private dcCalcMat12 As DataColumn
		Private dcAltCon As DataColumn
		Private dcQuoAss As DataColumn
		Private dcContrVers_Flag As DataColumn
		Private dcContrVersSucc As DataColumn
		Private dcContrPrevNoF24 As DataColumn
		Private dcCredAnnoPrec As DataColumn
		Private dcCredAnnoPrecF24 As DataColumn
		Private dcDebCred As DataColumn
		Private dcCredito As DataColumn
		Private dcCredRimboA As DataColumn
		Private dcCredCompeA As DataColumn
		Private dcResRimborso As DataColumn
		Private dcRedEccMin As DataColumn
		Private dcIvsEcc As DataColumn
		Private dcCalcMat16 As DataColumn
		Private dcMatAff As DataColumn
		Private dcScadSucc As DataColumn
		Private dcContrCompNoF24 As DataColumn
		Private dcCre98 As DataColumn
		Private dcEccResRimborso As DataColumn
		Private dcCredF24 As DataColumn
		Private dcConMinDeb As DataColumn
		Private dcConMinCre As DataColumn
		Private dcCredRimbo As DataColumn
		Private dcCredCompe As DataColumn
		Private dcV_CodSog As DataColumn
		Private dcV_Nome As DataColumn
		Private dcV_EccVers As DataColumn
		Private dcV_Dal As DataColumn
		Private dcV_Al As DataColumn
		Private dcV_Rata1 As DataColumn
		Private dcV_Rata2 As DataColumn
		Private dcNew_Limite1Da As DataColumn
		Private dcNew_Limite1A As DataColumn
		Private dcNew_Limite2Da As DataColumn
		Private dcNew_Limite2A As DataColumn
		Private dcNew_RedIvs1 As DataColumn
		Private dcNew_RedIvs2 As DataColumn
		Private dcNew_ConC1 As DataColumn
		Private dcNew_ConC2 As DataColumn
		Private dcNew_ConT1 As DataColumn
		Private dcNew_ConT2 As DataColumn
		Private dcNew_PerC1 As DataColumn
		Private dcNew_PerC2 As DataColumn
		Private dcNew_PerT1 As DataColumn
		Private dcNew_PerT2 As DataColumn
		Private dcOld_MesiT1 As DataColumn
		Private dcOld_MesiC1 As DataColumn
		Private dcOld_Flag_MM As DataColumn
		Private dcNew_TConIvs As DataColumn
		Private dcCalF24Min As DataColumn
		Private dcCreF24MinPre As DataColumn
		Private dcCreF24MinCor As DataColumn
		Private dcCalF24Ecc As DataColumn
		Private dcCreF24EccPre As DataColumn
		Private dcCreF24EccCor As DataColumn
		Private dcSoggIscritto As DataColumn
		Private dcSubIns As DataColumn
		Private dcCreF24MinPreUt As DataColumn
		Private dcCreF24EccPreUt As DataColumn
		''' <summary>
		''' The three system columns: Sys_NumArc and Sys_Identity are part of the unique key, and
		''' Sys_Identity and Sys_NumDic reject null.
		''' </summary>
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

#End Region

#Region "Constructors"

		''' <summary>
		''' Builds the full schema and then sets the base-class settings. This constructor also runs
		''' when the base DataTable clone creates a new instance of this class.
		''' </summary>
		Friend Sub New()
			' The table name "740_163" must match the name that the dataset's InitVars and the
			' serialization constructor use for their lookups, or the typed table cannot be found.
			MyBase.New("740_163")
			InitClass()
			' The database name, year, empty schema, update order of 0 and program namespace are
			' base-class settings. Both constructors assign the same values, so a table carries
			' the same settings however it was created.
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Used only during deserialization. It takes the name of the template table but does not
		''' call InitClass, so the table has no columns until the dataset merges them in. InitVars
		''' must run after that merge.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			' These settings repeat the parameterless constructor's values, so a deserialized
			' table does not fall back to the base-class defaults.
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

#End Region

#Region "Methods"

		''' <summary>
		''' Rebinds every column field by looking up the column name in the current Columns
		''' collection. A name that is missing yields Nothing for that field and no error at this
		''' point. The failure appears later, when a row property dereferences the field.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCodFis = MyBase.Columns("CodFis")
			dcInserimentoDati = MyBase.Columns("InserimentoDati")
			dcCalcolo = MyBase.Columns("Calcolo")
			dcSecondoRigoRiduz = MyBase.Columns("SecondoRigoRiduz")
			dcTipoIscritto = MyBase.Columns("TipoIscritto")
			dcCodiceINPS = MyBase.Columns("CodiceINPS")
			dcQuotaComp = MyBase.Columns("QuotaComp")
			dcRedCPB = MyBase.Columns("RedCPB")
			dcRedMistaCPB = MyBase.Columns("RedMistaCPB")
			dcRedEffettivo = MyBase.Columns("RedEffettivo")
			dcPerDal = MyBase.Columns("PerDal")
			dcPerAl = MyBase.Columns("PerAl")
			dcNoAnz = MyBase.Columns("NoAnz")
			dcTipo = MyBase.Columns("Tipo")
			dcDecDal = MyBase.Columns("DecDal")
			dcDecAl = MyBase.Columns("DecAl")
			dcRed = MyBase.Columns("Red")
			dcRedMin = MyBase.Columns("RedMin")
			dcIvsMin = MyBase.Columns("IvsMin")
			dcCalcMat12 = MyBase.Columns("CalcMat12")
			dcAltCon = MyBase.Columns("AltCon")
			dcQuoAss = MyBase.Columns("QuoAss")
			dcContrVers_Flag = MyBase.Columns("ContrVers_Flag")
			dcContrVersSucc = MyBase.Columns("ContrVersSucc")
			dcContrPrevNoF24 = MyBase.Columns("ContrPrevNoF24")
			dcCredAnnoPrec = MyBase.Columns("CredAnnoPrec")
			dcCredAnnoPrecF24 = MyBase.Columns("CredAnnoPrecF24")
			dcDebCred = MyBase.Columns("DebCred")
			dcCredito = MyBase.Columns("Credito")
			dcCredRimboA = MyBase.Columns("CredRimboA")
			dcCredCompeA = MyBase.Columns("CredCompeA")
			dcResRimborso = MyBase.Columns("ResRimborso")
			dcRedEccMin = MyBase.Columns("RedEccMin")
			dcIvsEcc = MyBase.Columns("IvsEcc")
			dcCalcMat16 = MyBase.Columns("CalcMat16")
			dcMatAff = MyBase.Columns("MatAff")
			dcScadSucc = MyBase.Columns("ScadSucc")
			dcContrCompNoF24 = MyBase.Columns("ContrCompNoF24")
			dcCre98 = MyBase.Columns("Cre98")
			dcEccResRimborso = MyBase.Columns("EccResRimborso")
			dcCredF24 = MyBase.Columns("CredF24")
			dcConMinDeb = MyBase.Columns("ConMinDeb")
			dcConMinCre = MyBase.Columns("ConMinCre")
			dcCredRimbo = MyBase.Columns("CredRimbo")
			dcCredCompe = MyBase.Columns("CredCompe")
			dcV_CodSog = MyBase.Columns("V_CodSog")
			dcV_Nome = MyBase.Columns("V_Nome")
			dcV_EccVers = MyBase.Columns("V_EccVers")
			dcV_Dal = MyBase.Columns("V_Dal")
			dcV_Al = MyBase.Columns("V_Al")
			dcV_Rata1 = MyBase.Columns("V_Rata1")
			dcV_Rata2 = MyBase.Columns("V_Rata2")
			dcNew_Limite1Da = MyBase.Columns("New_Limite1Da")
			dcNew_Limite1A = MyBase.Columns("New_Limite1A")
			dcNew_Limite2Da = MyBase.Columns("New_Limite2Da")
			dcNew_Limite2A = MyBase.Columns("New_Limite2A")
			dcNew_RedIvs1 = MyBase.Columns("New_RedIvs1")
			dcNew_RedIvs2 = MyBase.Columns("New_RedIvs2")
			dcNew_ConC1 = MyBase.Columns("New_ConC1")
			dcNew_ConC2 = MyBase.Columns("New_ConC2")
			dcNew_ConT1 = MyBase.Columns("New_ConT1")
			dcNew_ConT2 = MyBase.Columns("New_ConT2")
			dcNew_PerC1 = MyBase.Columns("New_PerC1")
			dcNew_PerC2 = MyBase.Columns("New_PerC2")
			dcNew_PerT1 = MyBase.Columns("New_PerT1")
			dcNew_PerT2 = MyBase.Columns("New_PerT2")
			dcOld_MesiT1 = MyBase.Columns("Old_MesiT1")
			dcOld_MesiC1 = MyBase.Columns("Old_MesiC1")
			dcOld_Flag_MM = MyBase.Columns("Old_Flag_MM")
			dcNew_TConIvs = MyBase.Columns("New_TConIvs")
			dcCalF24Min = MyBase.Columns("CalF24Min")
			dcCreF24MinPre = MyBase.Columns("CreF24MinPre")
			dcCreF24MinCor = MyBase.Columns("CreF24MinCor")
			dcCalF24Ecc = MyBase.Columns("CalF24Ecc")
			dcCreF24EccPre = MyBase.Columns("CreF24EccPre")
			dcCreF24EccCor = MyBase.Columns("CreF24EccCor")
			dcSoggIscritto = MyBase.Columns("SoggIscritto")
			dcSubIns = MyBase.Columns("SubIns")
			dcCreF24MinPreUt = MyBase.Columns("CreF24MinPreUt")
			dcCreF24EccPreUt = MyBase.Columns("CreF24EccPreUt")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Declares every column in a fixed order, with its type and, for strings, a maximum
		''' length. Some key columns get a "PK" marker, and the method ends by adding the unique
		''' constraint. Column order matters wherever cells are accessed by index.
		''' </summary>
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			' MaxLength makes the column reject longer strings with an ArgumentException when a
			' cell is set. For example, this one-character column refuses a two-character value.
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

			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' "PK" is only an extended property. ADO.NET itself does not act on it, so it matters
			' only to code that reads ExtendedProperties. Five columns carry it: the four key
			' strings and CodFis. CodFis is not in the constraint added at the end of InitClass.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreMov.MaxLength = 4
			dcChiavePadreMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreMov)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)

			dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			' CodFis accepts at most 16 characters, so a 17-character string is rejected when the
			' cell is set.
			dcCodFis.MaxLength = 16
			dcCodFis.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcCodFis)

			' Short columns have no range limit at column level. For some of them, the typed row
			' setters accept only a short list of values.
			dcInserimentoDati = New DataColumn("InserimentoDati", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcInserimentoDati)

			dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcolo)

			dcSecondoRigoRiduz = New DataColumn("SecondoRigoRiduz", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSecondoRigoRiduz.MaxLength = 1
			MyBase.Columns.Add(dcSecondoRigoRiduz)

			dcTipoIscritto = New DataColumn("TipoIscritto", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipoIscritto)

			dcCodiceINPS = New DataColumn("CodiceINPS", GetType(String), Nothing, System.Data.MappingType.Element)
			' CodiceINPS accepts at most 17 characters.
			dcCodiceINPS.MaxLength = 17
			MyBase.Columns.Add(dcCodiceINPS)

			' Long columns. The row exposes each of them as a Long property, plus a read-only
			' overload that passes a Boolean flag to the base getter.
			dcQuotaComp = New DataColumn("QuotaComp", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcQuotaComp)

			dcRedCPB = New DataColumn("RedCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRedCPB)

			dcRedMistaCPB = New DataColumn("RedMistaCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRedMistaCPB)

			' RedEffettivo, NoAnz, Tipo, SecondoRigoRiduz, FlagEdit, SubIns and FLAG are
			' single-character strings. For Tipo, the row setter further restricts the character
			' that may be stored.
			dcRedEffettivo = New DataColumn("RedEffettivo", GetType(String), Nothing, System.Data.MappingType.Element)
			dcRedEffettivo.MaxLength = 1
			MyBase.Columns.Add(dcRedEffettivo)

			' Two-character string columns such as PerDal, PerAl, DecDal, DecAl, V_Dal and V_Al.
			' Values of three or more characters are rejected by MaxLength.
			dcPerDal = New DataColumn("PerDal", GetType(String), Nothing, System.Data.MappingType.Element)
			dcPerDal.MaxLength = 2
			MyBase.Columns.Add(dcPerDal)

			dcPerAl = New DataColumn("PerAl", GetType(String), Nothing, System.Data.MappingType.Element)
			dcPerAl.MaxLength = 2
			MyBase.Columns.Add(dcPerAl)

			dcNoAnz = New DataColumn("NoAnz", GetType(String), Nothing, System.Data.MappingType.Element)
			dcNoAnz.MaxLength = 1
			MyBase.Columns.Add(dcNoAnz)

			dcTipo = New DataColumn("Tipo", GetType(String), Nothing, System.Data.MappingType.Element)
			dcTipo.MaxLength = 1
			MyBase.Columns.Add(dcTipo)

			dcDecDal = New DataColumn("DecDal", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDecDal.MaxLength = 2
			MyBase.Columns.Add(dcDecDal)

			dcDecAl = New DataColumn("DecAl", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDecAl.MaxLength = 2
			MyBase.Columns.Add(dcDecAl)

			dcRed = New DataColumn("Red", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRed)

			dcRedMin = New DataColumn("RedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRedMin)

			dcIvsMin = New DataColumn("IvsMin", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcIvsMin)

			dcCalcMat12 = New DataColumn("CalcMat12", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcMat12)

			dcAltCon = New DataColumn("AltCon", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcAltCon)

			dcQuoAss = New DataColumn("QuoAss", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcQuoAss)

			dcContrVers_Flag = New DataColumn("ContrVers_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcContrVers_Flag)

			dcContrVersSucc = New DataColumn("ContrVersSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcContrVersSucc)

			dcContrPrevNoF24 = New DataColumn("ContrPrevNoF24", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcContrPrevNoF24)

			dcCredAnnoPrec = New DataColumn("CredAnnoPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredAnnoPrec)

			dcCredAnnoPrecF24 = New DataColumn("CredAnnoPrecF24", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredAnnoPrecF24)

			dcDebCred = New DataColumn("DebCred", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDebCred)

			dcCredito = New DataColumn("Credito", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredito)

			dcCredRimboA = New DataColumn("CredRimboA", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredRimboA)

			dcCredCompeA = New DataColumn("CredCompeA", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredCompeA)

			dcResRimborso = New DataColumn("ResRimborso", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcResRimborso)

			dcRedEccMin = New DataColumn("RedEccMin", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRedEccMin)

			dcIvsEcc = New DataColumn("IvsEcc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcIvsEcc)

			dcCalcMat16 = New DataColumn("CalcMat16", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcMat16)

			dcMatAff = New DataColumn("MatAff", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcMatAff)

			dcScadSucc = New DataColumn("ScadSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcScadSucc)

			dcContrCompNoF24 = New DataColumn("ContrCompNoF24", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcContrCompNoF24)

			dcCre98 = New DataColumn("Cre98", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCre98)

			dcEccResRimborso = New DataColumn("EccResRimborso", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcEccResRimborso)

			dcCredF24 = New DataColumn("CredF24", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredF24)

			dcConMinDeb = New DataColumn("ConMinDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcConMinDeb)

			dcConMinCre = New DataColumn("ConMinCre", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcConMinCre)

			dcCredRimbo = New DataColumn("CredRimbo", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredRimbo)

			dcCredCompe = New DataColumn("CredCompe", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredCompe)

			dcV_CodSog = New DataColumn("V_CodSog", GetType(String), Nothing, System.Data.MappingType.Element)
			dcV_CodSog.MaxLength = 2
			MyBase.Columns.Add(dcV_CodSog)

			dcV_Nome = New DataColumn("V_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
			' V_Nome is the longest string column, with a limit of 28 characters.
			dcV_Nome.MaxLength = 28
			MyBase.Columns.Add(dcV_Nome)

			dcV_EccVers = New DataColumn("V_EccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcV_EccVers)

			dcV_Dal = New DataColumn("V_Dal", GetType(String), Nothing, System.Data.MappingType.Element)
			dcV_Dal.MaxLength = 2
			MyBase.Columns.Add(dcV_Dal)

			dcV_Al = New DataColumn("V_Al", GetType(String), Nothing, System.Data.MappingType.Element)
			dcV_Al.MaxLength = 2
			MyBase.Columns.Add(dcV_Al)

			' Decimal columns are read through the base decimal helper. This is unlike the Long
			' columns, which go through the long helper.
			dcV_Rata1 = New DataColumn("V_Rata1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcV_Rata1)

			dcV_Rata2 = New DataColumn("V_Rata2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcV_Rata2)

			dcNew_Limite1Da = New DataColumn("New_Limite1Da", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_Limite1Da)

			dcNew_Limite1A = New DataColumn("New_Limite1A", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_Limite1A)

			dcNew_Limite2Da = New DataColumn("New_Limite2Da", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_Limite2Da)

			dcNew_Limite2A = New DataColumn("New_Limite2A", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_Limite2A)

			dcNew_RedIvs1 = New DataColumn("New_RedIvs1", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_RedIvs1)

			dcNew_RedIvs2 = New DataColumn("New_RedIvs2", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_RedIvs2)

			dcNew_ConC1 = New DataColumn("New_ConC1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_ConC1)

			dcNew_ConC2 = New DataColumn("New_ConC2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_ConC2)

			dcNew_ConT1 = New DataColumn("New_ConT1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_ConT1)

			dcNew_ConT2 = New DataColumn("New_ConT2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_ConT2)

			dcNew_PerC1 = New DataColumn("New_PerC1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_PerC1)

			dcNew_PerC2 = New DataColumn("New_PerC2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_PerC2)

			dcNew_PerT1 = New DataColumn("New_PerT1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_PerT1)

			dcNew_PerT2 = New DataColumn("New_PerT2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_PerT2)

			' These Short columns have no setter validation in the row class, so any Short value
			' is stored.
			dcOld_MesiT1 = New DataColumn("Old_MesiT1", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcOld_MesiT1)

			dcOld_MesiC1 = New DataColumn("Old_MesiC1", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcOld_MesiC1)

			dcOld_Flag_MM = New DataColumn("Old_Flag_MM", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcOld_Flag_MM)

			dcNew_TConIvs = New DataColumn("New_TConIvs", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNew_TConIvs)

			dcCalF24Min = New DataColumn("CalF24Min", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalF24Min)

			dcCreF24MinPre = New DataColumn("CreF24MinPre", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24MinPre)

			dcCreF24MinCor = New DataColumn("CreF24MinCor", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24MinCor)

			dcCalF24Ecc = New DataColumn("CalF24Ecc", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalF24Ecc)

			dcCreF24EccPre = New DataColumn("CreF24EccPre", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24EccPre)

			dcCreF24EccCor = New DataColumn("CreF24EccCor", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24EccCor)

			dcSoggIscritto = New DataColumn("SoggIscritto", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSoggIscritto)

			dcSubIns = New DataColumn("SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSubIns.MaxLength = 1
			MyBase.Columns.Add(dcSubIns)

			dcCreF24MinPreUt = New DataColumn("CreF24MinPreUt", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24MinPreUt)

			dcCreF24EccPreUt = New DataColumn("CreF24EccPreUt", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreF24EccPreUt)

			' Sys_NumArc is a key column with a maximum of 3 characters. Being in the primary key,
			' it must be set before a row is added.
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			' Sys_Identity numbers rows within this table. Each NewRow call takes the next value,
			' starting at 1 with a step of 1, so three NewRow calls give 1, 2 and 3, even if a row
			' is discarded and never added. AllowDBNull False combines with the key to keep it
			' always present.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
			' Sys_NumDic has no default and rejects null. Adding a row without setting it throws
			' NoNullAllowedException.
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)

			' The final True makes this the table's primary key. It is what Rows.Find in FindByKey
			' relies on, and it also makes all six columns non-nullable. Example: two rows with
			' the same four key strings and Sys_NumArc still differ through Sys_Identity, but a
			' second row copying all six values throws ConstraintException while
			' EnforceConstraints is True.
			Me.Constraints.Add(New UniqueConstraint("Uqc740_163", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub

#Region "Getters"
		''' <summary>
		''' Column getters. They return the bound DataColumn objects, which the row class uses for
		''' every cell access. They return Nothing for any column that InitVars could not find.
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

		''' <summary>
		''' CodFisColumn carries the "PK" extended property, but it is not part of the Find key.
		''' </summary>
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property

		Public ReadOnly Property InserimentoDatiColumn() As DataColumn
			Get
				Return dcInserimentoDati
			End Get
		End Property

		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return dcCalcolo
			End Get
		End Property

		Public ReadOnly Property SecondoRigoRiduzColumn() As DataColumn
			Get
				Return dcSecondoRigoRiduz
			End Get
		End Property

		Public ReadOnly Property TipoIscrittoColumn() As DataColumn
			Get
				Return dcTipoIscritto
			End Get
		End Property

		Public ReadOnly Property CodiceINPSColumn() As DataColumn
			Get
				Return dcCodiceINPS
			End Get
		End Property

		Public ReadOnly Property QuotaCompColumn() As DataColumn
			Get
				Return dcQuotaComp
			End Get
		End Property

		Public ReadOnly Property RedCPBColumn() As DataColumn
			Get
				Return dcRedCPB
			End Get
		End Property

		Public ReadOnly Property RedMistaCPBColumn() As DataColumn
			Get
				Return dcRedMistaCPB
			End Get
		End Property

		Public ReadOnly Property RedEffettivoColumn() As DataColumn
			Get
				Return dcRedEffettivo
			End Get
		End Property

		Public ReadOnly Property PerDalColumn() As DataColumn
			Get
				Return dcPerDal
			End Get
		End Property

		Public ReadOnly Property PerAlColumn() As DataColumn
			Get
				Return dcPerAl
			End Get
		End Property

		Public ReadOnly Property NoAnzColumn() As DataColumn
			Get
				Return dcNoAnz
			End Get
		End Property

		Public ReadOnly Property TipoColumn() As DataColumn
			Get
				Return dcTipo
			End Get
		End Property

		Public ReadOnly Property DecDalColumn() As DataColumn
			Get
				Return dcDecDal
			End Get
		End Property

		Public ReadOnly Property DecAlColumn() As DataColumn
			Get
				Return dcDecAl
			End Get
		End Property

		Public ReadOnly Property RedColumn() As DataColumn
			Get
				Return dcRed
			End Get
		End Property

		Public ReadOnly Property RedMinColumn() As DataColumn
			Get
				Return dcRedMin
			End Get
		End Property

		Public ReadOnly Property IvsMinColumn() As DataColumn
			Get
				Return dcIvsMin
			End Get
		End Property

		Public ReadOnly Property CalcMat12Column() As DataColumn
			Get
				Return dcCalcMat12
			End Get
		End Property

		Public ReadOnly Property AltConColumn() As DataColumn
			Get
				Return dcAltCon
			End Get
		End Property

		Public ReadOnly Property QuoAssColumn() As DataColumn
			Get
				Return dcQuoAss
			End Get
		End Property

		Public ReadOnly Property ContrVers_FlagColumn() As DataColumn
			Get
				Return dcContrVers_Flag
			End Get
		End Property

		Public ReadOnly Property ContrVersSuccColumn() As DataColumn
			Get
				Return dcContrVersSucc
			End Get
		End Property

		Public ReadOnly Property ContrPrevNoF24Column() As DataColumn
			Get
				Return dcContrPrevNoF24
			End Get
		End Property

		Public ReadOnly Property CredAnnoPrecColumn() As DataColumn
			Get
				Return dcCredAnnoPrec
			End Get
		End Property

		Public ReadOnly Property CredAnnoPrecF24Column() As DataColumn
			Get
				Return dcCredAnnoPrecF24
			End Get
		End Property

		Public ReadOnly Property DebCredColumn() As DataColumn
			Get
				Return dcDebCred
			End Get
		End Property

		Public ReadOnly Property CreditoColumn() As DataColumn
			Get
				Return dcCredito
			End Get
		End Property

		Public ReadOnly Property CredRimboAColumn() As DataColumn
			Get
				Return dcCredRimboA
			End Get
		End Property

		Public ReadOnly Property CredCompeAColumn() As DataColumn
			Get
				Return dcCredCompeA
			End Get
		End Property

		Public ReadOnly Property ResRimborsoColumn() As DataColumn
			Get
				Return dcResRimborso
			End Get
		End Property

		Public ReadOnly Property RedEccMinColumn() As DataColumn
			Get
				Return dcRedEccMin
			End Get
		End Property

		Public ReadOnly Property IvsEccColumn() As DataColumn
			Get
				Return dcIvsEcc
			End Get
		End Property

		Public ReadOnly Property CalcMat16Column() As DataColumn
			Get
				Return dcCalcMat16
			End Get
		End Property

		Public ReadOnly Property MatAffColumn() As DataColumn
			Get
				Return dcMatAff
			End Get
		End Property

		Public ReadOnly Property ScadSuccColumn() As DataColumn
			Get
				Return dcScadSucc
			End Get
		End Property

		Public ReadOnly Property ContrCompNoF24Column() As DataColumn
			Get
				Return dcContrCompNoF24
			End Get
		End Property

		Public ReadOnly Property Cre98Column() As DataColumn
			Get
				Return dcCre98
			End Get
		End Property

		Public ReadOnly Property EccResRimborsoColumn() As DataColumn
			Get
				Return dcEccResRimborso
			End Get
		End Property

		Public ReadOnly Property CredF24Column() As DataColumn
			Get
				Return dcCredF24
			End Get
		End Property

		Public ReadOnly Property ConMinDebColumn() As DataColumn
			Get
				Return dcConMinDeb
			End Get
		End Property

		Public ReadOnly Property ConMinCreColumn() As DataColumn
			Get
				Return dcConMinCre
			End Get
		End Property

		Public ReadOnly Property CredRimboColumn() As DataColumn
			Get
				Return dcCredRimbo
			End Get
		End Property

		Public ReadOnly Property CredCompeColumn() As DataColumn
			Get
				Return dcCredCompe
			End Get
		End Property

		Public ReadOnly Property V_CodSogColumn() As DataColumn
			Get
				Return dcV_CodSog
			End Get
		End Property

		Public ReadOnly Property V_NomeColumn() As DataColumn
			Get
				Return dcV_Nome
			End Get
		End Property

		Public ReadOnly Property V_EccVersColumn() As DataColumn
			Get
				Return dcV_EccVers
			End Get
		End Property

		Public ReadOnly Property V_DalColumn() As DataColumn
			Get
				Return dcV_Dal
			End Get
		End Property

		Public ReadOnly Property V_AlColumn() As DataColumn
			Get
				Return dcV_Al
			End Get
		End Property

		Public ReadOnly Property V_Rata1Column() As DataColumn
			Get
				Return dcV_Rata1
			End Get
		End Property

		Public ReadOnly Property V_Rata2Column() As DataColumn
			Get
				Return dcV_Rata2
			End Get
		End Property

		Public ReadOnly Property New_Limite1DaColumn() As DataColumn
			Get
				Return dcNew_Limite1Da
			End Get
		End Property

		Public ReadOnly Property New_Limite1AColumn() As DataColumn
			Get
				Return dcNew_Limite1A
			End Get
		End Property

		Public ReadOnly Property New_Limite2DaColumn() As DataColumn
			Get
				Return dcNew_Limite2Da
			End Get
		End Property

		Public ReadOnly Property New_Limite2AColumn() As DataColumn
			Get
				Return dcNew_Limite2A
			End Get
		End Property

		Public ReadOnly Property New_RedIvs1Column() As DataColumn
			Get
				Return dcNew_RedIvs1
			End Get
		End Property

		Public ReadOnly Property New_RedIvs2Column() As DataColumn
			Get
				Return dcNew_RedIvs2
			End Get
		End Property

		Public ReadOnly Property New_ConC1Column() As DataColumn
			Get
				Return dcNew_ConC1
			End Get
		End Property

		Public ReadOnly Property New_ConC2Column() As DataColumn
			Get
				Return dcNew_ConC2
			End Get
		End Property

		Public ReadOnly Property New_ConT1Column() As DataColumn
			Get
				Return dcNew_ConT1
			End Get
		End Property

		Public ReadOnly Property New_ConT2Column() As DataColumn
			Get
				Return dcNew_ConT2
			End Get
		End Property

		Public ReadOnly Property New_PerC1Column() As DataColumn
			Get
				Return dcNew_PerC1
			End Get
		End Property

		Public ReadOnly Property New_PerC2Column() As DataColumn
			Get
				Return dcNew_PerC2
			End Get
		End Property

		Public ReadOnly Property New_PerT1Column() As DataColumn
			Get
				Return dcNew_PerT1
			End Get
		End Property

		Public ReadOnly Property New_PerT2Column() As DataColumn
			Get
				Return dcNew_PerT2
			End Get
		End Property

		Public ReadOnly Property Old_MesiT1Column() As DataColumn
			Get
				Return dcOld_MesiT1
			End Get
		End Property

		Public ReadOnly Property Old_MesiC1Column() As DataColumn
			Get
				Return dcOld_MesiC1
			End Get
		End Property

		Public ReadOnly Property Old_Flag_MMColumn() As DataColumn
			Get
				Return dcOld_Flag_MM
			End Get
		End Property

		Public ReadOnly Property New_TConIvsColumn() As DataColumn
			Get
				Return dcNew_TConIvs
			End Get
		End Property

		Public ReadOnly Property CalF24MinColumn() As DataColumn
			Get
				Return dcCalF24Min
			End Get
		End Property

		Public ReadOnly Property CreF24MinPreColumn() As DataColumn
			Get
				Return dcCreF24MinPre
			End Get
		End Property

		Public ReadOnly Property CreF24MinCorColumn() As DataColumn
			Get
				Return dcCreF24MinCor
			End Get
		End Property

		Public ReadOnly Property CalF24EccColumn() As DataColumn
			Get
				Return dcCalF24Ecc
			End Get
		End Property

		Public ReadOnly Property CreF24EccPreColumn() As DataColumn
			Get
				Return dcCreF24EccPre
			End Get
		End Property

		Public ReadOnly Property CreF24EccCorColumn() As DataColumn
			Get
				Return dcCreF24EccCor
			End Get
		End Property

		Public ReadOnly Property SoggIscrittoColumn() As DataColumn
			Get
				Return dcSoggIscritto
			End Get
		End Property

		Public ReadOnly Property SubInsColumn() As DataColumn
			Get
				Return dcSubIns
			End Get
		End Property

		Public ReadOnly Property CreF24MinPreUtColumn() As DataColumn
			Get
				Return dcCreF24MinPreUt
			End Get
		End Property

		Public ReadOnly Property CreF24EccPreUtColumn() As DataColumn
			Get
				Return dcCreF24EccPreUt
			End Get
		End Property

		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return dcSys_NumArc
			End Get
		End Property

		''' <summary>
		''' Sys_IdentityColumn is the auto-increment column and the last part of the key passed to
		''' Rows.Find.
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

#End Region


		''' <summary>
		''' Counts rows currently in the collection. Rows removed through Remove_740_163Row are no
		''' longer counted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property

		''' <summary>
		''' Default indexed access by position. An index outside 0 to Count minus 1 throws. The cast
		''' always succeeds, because NewRowFromBuilder makes every row a _740_163Row.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _740_163Row
			Get
				Return CType(Rows(index), _740_163Row)
			End Get
		End Property


		''' <summary>
		''' The base DataTable clone creates a new instance through the parameterless constructor
		''' and replaces its columns with copies of this table's columns, without rows. The column
		''' fields of the new instance may then refer to discarded columns, so InitVars re-reads
		''' them by name.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_163DataTable = CType(MyBase.Clone, _740_163DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' NewRow goes through NewRowFromBuilder and so yields a typed row. The row is detached and
		''' already holds the next Sys_Identity value. It must be filled in, including every key
		''' column and Sys_NumDic, and then passed to Add_740_163Row.
		''' </summary>
		Public Function New_740_163Row() As _740_163Row
			Return CType(NewRow, _740_163Row)
		End Function

		''' <summary>
		''' Rows.Remove deletes the row and accepts the change in one step. The row therefore does
		''' not remain in the Deleted state, and change tracking will not report it as deleted.
		''' </summary>
		Public Sub Remove_740_163Row(ByVal row As _740_163Row)
			Rows.Remove(row)
		End Sub

		''' <summary>
		''' Attaches a detached row. This is where the primary key and null checks run, and a
		''' missing key value or a duplicate key throws here. A row already belonging to a table
		''' cannot be added again.
		''' </summary>
		Public Sub Add_740_163Row(ByVal row As _740_163Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the Rows collection directly. Each item is typed as Object but is a
		''' _740_163Row, and modifying Rows during enumeration invalidates the enumerator.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator
		End Function

		''' <summary>
		''' Called by NewRow and during loading. Returning the typed row here is what lets Item,
		''' FindByKey and the dataset cast rows to _740_163Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
			Return New _740_163Row(builder)
		End Function

		''' <summary>
		''' Tells the base table which row class to use when it creates arrays of rows.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_163Row)
		End Function

#Region "Ricerca per chiave primaria"
		''' <summary>
		''' Looks up one row by the full primary key. The arguments must be given in the same order
		''' as the columns in Uqc740_163. The result is Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_163Row
			' Example: FindByKey("A", "B", "C", "D", "E", 7) compares the six key cells of each
			' row with these six values and returns only a row matching all six. If a single value
			' differs, for instance 8 in place of 7, the result is Nothing.
			Return CType(Rows.Find(New System.Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_163Row)
		End Function
#End Region
#End Region
	End Class

	''' <summary>
	''' Typed row. Each property reads or writes one cell through the base helpers GetFieldString,
	''' GetFieldShort, GetFieldlong, GetFieldDec, GetFieldInt and SetField, passing the current cell
	''' value and the column name. Some setters first check the value against a fixed list.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_163Row
		Inherits DataRowBase

#Region "Fields"
		''' <summary>
		''' Parent table, cached once at construction so that every property can reach the column
		''' fields without casting Table again.
		''' </summary>
		Private dt740_163 As _740_163DataTable
#End Region

#Region "Constructors"

		''' <summary>
		''' The row builder has already associated the row with its table, so Me.Table is set here.
		''' The cast assumes the row is built by _740_163DataTable, which is the case because only
		''' its NewRowFromBuilder creates these rows.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt740_163 = CType(Me.Table, _740_163DataTable)
		End Sub

#End Region

		''' <summary>
		''' Pattern repeated by every property. The getter passes the cell value and the column name
		''' to the type-specific base helper. The setter passes the current cell value, the new
		''' value and the column name to SetField. Both depend on the table's column field being
		''' bound.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.FLAGColumn), dt740_163.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' Storing goes through SetField rather than writing Me.Item directly. Any handling
				' the base class applies to a write happens there.
				Me.SetField(Me.Item(dt740_163.FLAGColumn), Value, dt740_163.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				' DatVar is limited to 6 characters and OraVar, below, to 4, so longer values are
				' rejected when the cell is set.
				Return Me.GetFieldString(Me.Item(dt740_163.DatVarColumn), dt740_163.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.DatVarColumn), Value, dt740_163.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.OraVarColumn), dt740_163.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.OraVarColumn), Value, dt740_163.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.FlagEditColumn), dt740_163.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.FlagEditColumn), Value, dt740_163.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' One of the key strings. Together with ChiavePadreCustom, ChiavePadreMov, ChiaveCustom,
		''' Sys_NumArc and Sys_Identity, it must be set before the row is added, because the primary
		''' key makes it non-nullable.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.ChiavePadreDicColumn), dt740_163.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.ChiavePadreDicColumn), Value, dt740_163.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.ChiavePadreCustomColumn), dt740_163.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.ChiavePadreCustomColumn), Value, dt740_163.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreMov() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.ChiavePadreMovColumn), dt740_163.ChiavePadreMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.ChiavePadreMovColumn), Value, dt740_163.ChiavePadreMovColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.ChiaveCustomColumn), dt740_163.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.ChiaveCustomColumn), Value, dt740_163.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CodFis is limited to 16 characters and is marked "PK", but it is not part of FindByKey.
		''' </summary>
		Public Property CodFis() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.CodFisColumn), dt740_163.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.CodFisColumn), Value, dt740_163.CodFisColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Validated property. The getter is unrestricted, but the setter stores only 0, 1 or 2.
		''' </summary>
		Public Property InserimentoDati() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.InserimentoDatiColumn), dt740_163.InserimentoDatiColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' The check is a substring test on the value's text. Since a Short's text holds
				' only digits and a minus sign, this amounts to exact membership. Example: 2 gives
				' "2", which is found in "0|1|2" and stored. 3 gives "3", which is not found. 10
				' gives "10", also not found. -1 fails too.
				If Not "0|1|2".Contains(Value.ToString()) Then
					' A rejected value shows a modal message box naming the value, the column and
					' the table. This needs an interactive session.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna InserimentoDati della tabella 740_163", Value.ToString()))
					' After a rejection the cell keeps its previous value, and no exception
					' reaches the caller. Code that sets this property cannot tell that the write
					' was dropped.
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.InserimentoDatiColumn), Value, dt740_163.InserimentoDatiColumn.ColumnName)
			End Set
		End Property

		Public Property Calcolo() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.CalcoloColumn), dt740_163.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Only 0 and 1 are accepted. Any other value triggers the message and leaves the
				' cell unchanged.
				If Not "0|1".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_163", Value.ToString()))
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.CalcoloColumn), Value, dt740_163.CalcoloColumn.ColumnName)
			End Set
		End Property

		Public Property SecondoRigoRiduz() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.SecondoRigoRiduzColumn), dt740_163.SecondoRigoRiduzColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.SecondoRigoRiduzColumn), Value, dt740_163.SecondoRigoRiduzColumn.ColumnName)
			End Set
		End Property

		Public Property TipoIscritto() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.TipoIscrittoColumn), dt740_163.TipoIscrittoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Accepts 0 to 3. For example, 4 is rejected because "4" does not occur in
				' "0|1|2|3".
				If Not "0|1|2|3".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoIscritto della tabella 740_163", Value.ToString()))
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.TipoIscrittoColumn), Value, dt740_163.TipoIscrittoColumn.ColumnName)
			End Set
		End Property

		Public Property CodiceINPS() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.CodiceINPSColumn), dt740_163.CodiceINPSColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.CodiceINPSColumn), Value, dt740_163.CodiceINPSColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Long property. Marked Overloads because of the read-only variant below, which takes a
		''' flag. This parameterless form always passes False for the flag.
		''' </summary>
		Public Overloads Property QuotaComp() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.QuotaCompColumn), dt740_163.QuotaCompColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.QuotaCompColumn), Value, dt740_163.QuotaCompColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only variant that hands bolNegative straight to GetFieldlong. The effect of the
		''' flag is decided entirely by that base helper.
		''' </summary>
		Public Overloads ReadOnly Property QuotaComp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.QuotaCompColumn), dt740_163.QuotaCompColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property RedCPB() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedCPBColumn), dt740_163.RedCPBColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.RedCPBColumn), Value, dt740_163.RedCPBColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same two-form pattern as QuotaComp. Every Long and Decimal column in this row exposes
		''' both forms.
		''' </summary>
		Public Overloads ReadOnly Property RedCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedCPBColumn), dt740_163.RedCPBColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property RedMistaCPB() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedMistaCPBColumn), dt740_163.RedMistaCPBColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.RedMistaCPBColumn), Value, dt740_163.RedMistaCPBColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property RedMistaCPB(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedMistaCPBColumn), dt740_163.RedMistaCPBColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property RedEffettivo() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.RedEffettivoColumn), dt740_163.RedEffettivoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.RedEffettivoColumn), Value, dt740_163.RedEffettivoColumn.ColumnName)
			End Set
		End Property

		Public Property PerDal() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.PerDalColumn), dt740_163.PerDalColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.PerDalColumn), Value, dt740_163.PerDalColumn.ColumnName)
			End Set
		End Property

		Public Property PerAl() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.PerAlColumn), dt740_163.PerAlColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.PerAlColumn), Value, dt740_163.PerAlColumn.ColumnName)
			End Set
		End Property

		Public Property NoAnz() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.NoAnzColumn), dt740_163.NoAnzColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.NoAnzColumn), Value, dt740_163.NoAnzColumn.ColumnName)
			End Set
		End Property

		Public Property Tipo() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.TipoColumn), dt740_163.TipoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' Accepts the empty string, and also Nothing, which VB compares as equal to "".
				' Otherwise it accepts only an exact match with one of the five entries produced
				' by the split: a single space, A, B, C or D. The comparison is case-sensitive, so
				' "a" is rejected, and so is "AB".
				If Value <> "" AndAlso Array.IndexOf(" |A|B|C|D".Split("|"c), Value) < 0 Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_163", Value))
					Exit Property
				End If
				' Empty and Nothing values both reach SetField unchanged. The column's
				' one-character MaxLength still applies to whatever is stored.
				Me.SetField(Me.Item(dt740_163.TipoColumn), Value, dt740_163.TipoColumn.ColumnName)
			End Set
		End Property

		Public Property DecDal() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.DecDalColumn), dt740_163.DecDalColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.DecDalColumn), Value, dt740_163.DecDalColumn.ColumnName)
			End Set
		End Property

		Public Property DecAl() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.DecAlColumn), dt740_163.DecAlColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.DecAlColumn), Value, dt740_163.DecAlColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property Red() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedColumn), dt740_163.RedColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.RedColumn), Value, dt740_163.RedColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property Red(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedColumn), dt740_163.RedColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property RedMin() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedMinColumn), dt740_163.RedMinColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.RedMinColumn), Value, dt740_163.RedMinColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedMinColumn), dt740_163.RedMinColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property IvsMin() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.IvsMinColumn), dt740_163.IvsMinColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.IvsMinColumn), Value, dt740_163.IvsMinColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property IvsMin(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.IvsMinColumn), dt740_163.IvsMinColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' CalcMat12 has no list check. Unlike the validated Short properties, any Short value is
		''' stored.
		''' </summary>
		Public Property CalcMat12() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.CalcMat12Column), dt740_163.CalcMat12Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.CalcMat12Column), Value, dt740_163.CalcMat12Column.ColumnName)
			End Set
		End Property

		Public Overloads Property AltCon() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.AltConColumn), dt740_163.AltConColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.AltConColumn), Value, dt740_163.AltConColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property AltCon(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.AltConColumn), dt740_163.AltConColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property QuoAss() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.QuoAssColumn), dt740_163.QuoAssColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.QuoAssColumn), Value, dt740_163.QuoAssColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property QuoAss(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.QuoAssColumn), dt740_163.QuoAssColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' ContrVers_Flag has no list check either, so any Short value is stored.
		''' </summary>
		Public Property ContrVers_Flag() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.ContrVers_FlagColumn), dt740_163.ContrVers_FlagColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.ContrVers_FlagColumn), Value, dt740_163.ContrVers_FlagColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property ContrVersSucc() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrVersSuccColumn), dt740_163.ContrVersSuccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ContrVersSuccColumn), Value, dt740_163.ContrVersSuccColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ContrVersSucc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrVersSuccColumn), dt740_163.ContrVersSuccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ContrPrevNoF24() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrPrevNoF24Column), dt740_163.ContrPrevNoF24Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ContrPrevNoF24Column), Value, dt740_163.ContrPrevNoF24Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ContrPrevNoF24(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrPrevNoF24Column), dt740_163.ContrPrevNoF24Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredAnnoPrec() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredAnnoPrecColumn), dt740_163.CredAnnoPrecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredAnnoPrecColumn), Value, dt740_163.CredAnnoPrecColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredAnnoPrec(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredAnnoPrecColumn), dt740_163.CredAnnoPrecColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredAnnoPrecF24() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredAnnoPrecF24Column), dt740_163.CredAnnoPrecF24Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredAnnoPrecF24Column), Value, dt740_163.CredAnnoPrecF24Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredAnnoPrecF24(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredAnnoPrecF24Column), dt740_163.CredAnnoPrecF24Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property DebCred() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.DebCredColumn), dt740_163.DebCredColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.DebCredColumn), Value, dt740_163.DebCredColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property DebCred(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.DebCredColumn), dt740_163.DebCredColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property Credito() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreditoColumn), dt740_163.CreditoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreditoColumn), Value, dt740_163.CreditoColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property Credito(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreditoColumn), dt740_163.CreditoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredRimboA() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredRimboAColumn), dt740_163.CredRimboAColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredRimboAColumn), Value, dt740_163.CredRimboAColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredRimboA(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredRimboAColumn), dt740_163.CredRimboAColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredCompeA() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredCompeAColumn), dt740_163.CredCompeAColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredCompeAColumn), Value, dt740_163.CredCompeAColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredCompeA(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredCompeAColumn), dt740_163.CredCompeAColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ResRimborso() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ResRimborsoColumn), dt740_163.ResRimborsoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ResRimborsoColumn), Value, dt740_163.ResRimborsoColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ResRimborso(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ResRimborsoColumn), dt740_163.ResRimborsoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property RedEccMin() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedEccMinColumn), dt740_163.RedEccMinColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.RedEccMinColumn), Value, dt740_163.RedEccMinColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property RedEccMin(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.RedEccMinColumn), dt740_163.RedEccMinColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property IvsEcc() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.IvsEccColumn), dt740_163.IvsEccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.IvsEccColumn), Value, dt740_163.IvsEccColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property IvsEcc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.IvsEccColumn), dt740_163.IvsEccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CalcMat16() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.CalcMat16Column), dt740_163.CalcMat16Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.CalcMat16Column), Value, dt740_163.CalcMat16Column.ColumnName)
			End Set
		End Property

		Public Overloads Property MatAff() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.MatAffColumn), dt740_163.MatAffColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.MatAffColumn), Value, dt740_163.MatAffColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property MatAff(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.MatAffColumn), dt740_163.MatAffColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ScadSucc() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ScadSuccColumn), dt740_163.ScadSuccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ScadSuccColumn), Value, dt740_163.ScadSuccColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ScadSucc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ScadSuccColumn), dt740_163.ScadSuccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ContrCompNoF24() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrCompNoF24Column), dt740_163.ContrCompNoF24Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ContrCompNoF24Column), Value, dt740_163.ContrCompNoF24Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ContrCompNoF24(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ContrCompNoF24Column), dt740_163.ContrCompNoF24Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property Cre98() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.Cre98Column), dt740_163.Cre98Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.Cre98Column), Value, dt740_163.Cre98Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property Cre98(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.Cre98Column), dt740_163.Cre98Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property EccResRimborso() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.EccResRimborsoColumn), dt740_163.EccResRimborsoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.EccResRimborsoColumn), Value, dt740_163.EccResRimborsoColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property EccResRimborso(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.EccResRimborsoColumn), dt740_163.EccResRimborsoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredF24() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredF24Column), dt740_163.CredF24Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredF24Column), Value, dt740_163.CredF24Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredF24(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredF24Column), dt740_163.CredF24Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ConMinDeb() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ConMinDebColumn), dt740_163.ConMinDebColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ConMinDebColumn), Value, dt740_163.ConMinDebColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ConMinDeb(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ConMinDebColumn), dt740_163.ConMinDebColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property ConMinCre() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ConMinCreColumn), dt740_163.ConMinCreColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.ConMinCreColumn), Value, dt740_163.ConMinCreColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property ConMinCre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.ConMinCreColumn), dt740_163.ConMinCreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredRimbo() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredRimboColumn), dt740_163.CredRimboColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredRimboColumn), Value, dt740_163.CredRimboColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredRimbo(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredRimboColumn), dt740_163.CredRimboColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CredCompe() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredCompeColumn), dt740_163.CredCompeColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CredCompeColumn), Value, dt740_163.CredCompeColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CredCompe(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CredCompeColumn), dt740_163.CredCompeColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property V_CodSog() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.V_CodSogColumn), dt740_163.V_CodSogColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.V_CodSogColumn), Value, dt740_163.V_CodSogColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' V_Nome accepts up to 28 characters. A longer string is rejected by the column's
		''' MaxLength, not by this setter.
		''' </summary>
		Public Property V_Nome() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.V_NomeColumn), dt740_163.V_NomeColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.V_NomeColumn), Value, dt740_163.V_NomeColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property V_EccVers() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.V_EccVersColumn), dt740_163.V_EccVersColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.V_EccVersColumn), Value, dt740_163.V_EccVersColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property V_EccVers(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.V_EccVersColumn), dt740_163.V_EccVersColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property V_Dal() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.V_DalColumn), dt740_163.V_DalColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.V_DalColumn), Value, dt740_163.V_DalColumn.ColumnName)
			End Set
		End Property

		Public Property V_Al() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.V_AlColumn), dt740_163.V_AlColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.V_AlColumn), Value, dt740_163.V_AlColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Decimal property. It uses GetFieldDec, and the read-only overload below again forwards
		''' the flag.
		''' </summary>
		Public Overloads Property V_Rata1() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.V_Rata1Column), dt740_163.V_Rata1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.V_Rata1Column), Value, dt740_163.V_Rata1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property V_Rata1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.V_Rata1Column), dt740_163.V_Rata1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property V_Rata2() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.V_Rata2Column), dt740_163.V_Rata2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.V_Rata2Column), Value, dt740_163.V_Rata2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property V_Rata2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.V_Rata2Column), dt740_163.V_Rata2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_Limite1Da() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite1DaColumn), dt740_163.New_Limite1DaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_Limite1DaColumn), Value, dt740_163.New_Limite1DaColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_Limite1Da(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite1DaColumn), dt740_163.New_Limite1DaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_Limite1A() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite1AColumn), dt740_163.New_Limite1AColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_Limite1AColumn), Value, dt740_163.New_Limite1AColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_Limite1A(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite1AColumn), dt740_163.New_Limite1AColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_Limite2Da() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite2DaColumn), dt740_163.New_Limite2DaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_Limite2DaColumn), Value, dt740_163.New_Limite2DaColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_Limite2Da(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite2DaColumn), dt740_163.New_Limite2DaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_Limite2A() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite2AColumn), dt740_163.New_Limite2AColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_Limite2AColumn), Value, dt740_163.New_Limite2AColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_Limite2A(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_Limite2AColumn), dt740_163.New_Limite2AColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_RedIvs1() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_RedIvs1Column), dt740_163.New_RedIvs1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_RedIvs1Column), Value, dt740_163.New_RedIvs1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_RedIvs1(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_RedIvs1Column), dt740_163.New_RedIvs1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_RedIvs2() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_RedIvs2Column), dt740_163.New_RedIvs2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_RedIvs2Column), Value, dt740_163.New_RedIvs2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_RedIvs2(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_RedIvs2Column), dt740_163.New_RedIvs2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_ConC1() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConC1Column), dt740_163.New_ConC1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_ConC1Column), Value, dt740_163.New_ConC1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_ConC1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConC1Column), dt740_163.New_ConC1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_ConC2() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConC2Column), dt740_163.New_ConC2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_ConC2Column), Value, dt740_163.New_ConC2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_ConC2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConC2Column), dt740_163.New_ConC2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_ConT1() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConT1Column), dt740_163.New_ConT1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_ConT1Column), Value, dt740_163.New_ConT1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_ConT1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConT1Column), dt740_163.New_ConT1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_ConT2() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConT2Column), dt740_163.New_ConT2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_ConT2Column), Value, dt740_163.New_ConT2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_ConT2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_ConT2Column), dt740_163.New_ConT2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_PerC1() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerC1Column), dt740_163.New_PerC1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_PerC1Column), Value, dt740_163.New_PerC1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_PerC1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerC1Column), dt740_163.New_PerC1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_PerC2() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerC2Column), dt740_163.New_PerC2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_PerC2Column), Value, dt740_163.New_PerC2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_PerC2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerC2Column), dt740_163.New_PerC2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_PerT1() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerT1Column), dt740_163.New_PerT1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_PerT1Column), Value, dt740_163.New_PerT1Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_PerT1(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerT1Column), dt740_163.New_PerT1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property New_PerT2() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerT2Column), dt740_163.New_PerT2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(dt740_163.New_PerT2Column), Value, dt740_163.New_PerT2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_PerT2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt740_163.New_PerT2Column), dt740_163.New_PerT2Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Old_MesiT1, Old_MesiC1 and Old_Flag_MM are Shorts without validation or flagged
		''' overloads.
		''' </summary>
		Public Property Old_MesiT1() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.Old_MesiT1Column), dt740_163.Old_MesiT1Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.Old_MesiT1Column), Value, dt740_163.Old_MesiT1Column.ColumnName)
			End Set
		End Property

		Public Property Old_MesiC1() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.Old_MesiC1Column), dt740_163.Old_MesiC1Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.Old_MesiC1Column), Value, dt740_163.Old_MesiC1Column.ColumnName)
			End Set
		End Property

		Public Property Old_Flag_MM() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.Old_Flag_MMColumn), dt740_163.Old_Flag_MMColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt740_163.Old_Flag_MMColumn), Value, dt740_163.Old_Flag_MMColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property New_TConIvs() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_TConIvsColumn), dt740_163.New_TConIvsColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.New_TConIvsColumn), Value, dt740_163.New_TConIvsColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property New_TConIvs(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.New_TConIvsColumn), dt740_163.New_TConIvsColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CalF24Min() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.CalF24MinColumn), dt740_163.CalF24MinColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Only 0 and 1 pass, using the same substring test as the other validated setters.
				If Not "0|1".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalF24Min della tabella 740_163", Value.ToString()))
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.CalF24MinColumn), Value, dt740_163.CalF24MinColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property CreF24MinPre() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinPreColumn), dt740_163.CreF24MinPreColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24MinPreColumn), Value, dt740_163.CreF24MinPreColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24MinPre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinPreColumn), dt740_163.CreF24MinPreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CreF24MinCor() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinCorColumn), dt740_163.CreF24MinCorColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24MinCorColumn), Value, dt740_163.CreF24MinCorColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24MinCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinCorColumn), dt740_163.CreF24MinCorColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CalF24Ecc() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.CalF24EccColumn), dt740_163.CalF24EccColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Identical rule to CalF24Min: 0 or 1, otherwise a message and no change.
				If Not "0|1".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalF24Ecc della tabella 740_163", Value.ToString()))
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.CalF24EccColumn), Value, dt740_163.CalF24EccColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property CreF24EccPre() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccPreColumn), dt740_163.CreF24EccPreColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24EccPreColumn), Value, dt740_163.CreF24EccPreColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24EccPre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccPreColumn), dt740_163.CreF24EccPreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CreF24EccCor() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccCorColumn), dt740_163.CreF24EccCorColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24EccCorColumn), Value, dt740_163.CreF24EccCorColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24EccCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccCorColumn), dt740_163.CreF24EccCorColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property SoggIscritto() As Short
			Get
				Return Me.GetFieldShort(Me.Item(dt740_163.SoggIscrittoColumn), dt740_163.SoggIscrittoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Accepts 0, 1 or 2, using the same rule as InserimentoDati.
				If Not "0|1|2".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggIscritto della tabella 740_163", Value.ToString()))
					Exit Property
				End If
				Me.SetField(Me.Item(dt740_163.SoggIscrittoColumn), Value, dt740_163.SoggIscrittoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' SubIns is a single-character string with no list check, so any one character is stored.
		''' </summary>
		Public Property SubIns() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.SubInsColumn), dt740_163.SubInsColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.SubInsColumn), Value, dt740_163.SubInsColumn.ColumnName)
			End Set
		End Property

		Public Overloads Property CreF24MinPreUt() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinPreUtColumn), dt740_163.CreF24MinPreUtColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24MinPreUtColumn), Value, dt740_163.CreF24MinPreUtColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24MinPreUt(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24MinPreUtColumn), dt740_163.CreF24MinPreUtColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property CreF24EccPreUt() As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccPreUtColumn), dt740_163.CreF24EccPreUtColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(dt740_163.CreF24EccPreUtColumn), Value, dt740_163.CreF24EccPreUtColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property CreF24EccPreUt(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(dt740_163.CreF24EccPreUtColumn), dt740_163.CreF24EccPreUtColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Part of the primary key and limited to 3 characters. It must be set before the row is
		''' added, and changing it on an attached row is checked against the unique key.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me.Item(dt740_163.Sys_NumArcColumn), dt740_163.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt740_163.Sys_NumArcColumn), Value, dt740_163.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Normally filled by auto-increment when the row is created. Assigning it by hand can
		''' clash with another row's key, which throws a ConstraintException while constraints are
		''' enforced.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me.Item(dt740_163.Sys_IdentityColumn), dt740_163.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.Item(dt740_163.Sys_IdentityColumn), Value, dt740_163.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Non-nullable with no default. It must be assigned before Add_740_163Row, or the add
		''' fails.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return Me.GetFieldInt(Me.Item(dt740_163.Sys_NumDicColumn), dt740_163.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.Item(dt740_163.Sys_NumDicColumn), Value, dt740_163.Sys_NumDicColumn.ColumnName)
			End Set
		End Property


	End Class

#End Region

End Class

Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_368
    Inherits DataSetBase

    ''' <summary>
    ''' The dataset holds one typed table, cached here. The field is Nothing only when a
    ''' deserialized schema lacked table 740_368.
    ''' </summary>
    Private dt740_368 As _740_368DataTable

    ''' <summary>
    ''' Builds the table with its columns and primary key. The deserializing constructor below takes
    ''' the table shape from the stream instead.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first, so InitClass finds an empty Tables collection and adds
        ' the single typed table to it. Every later lookup under the name 740_368, in InitVars and
        ' elsewhere, depends on that one Add.
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' The serialization runtime calls this constructor when a ds740_368 is read back from a binary
    ''' or SOAP stream. DataSet implements ISerializable, and the runtime locates this constructor
    ''' by its two parameter types, so the signature has to stay exactly as it is.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The base is built with no arguments, so it reads nothing from info. The schema and the
        ' rows are taken from the stream by the steps below, schema first and rows last.
        MyBase.New()

        ' When the stream carries an XmlSchema entry, the table set is rebuilt from that schema.
        ' When the entry holds Nothing, the same table as the parameterless constructor is built.
        ' If the entry is missing altogether, GetValue throws instead of returning Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' Any non-Nothing string takes the schema branch, including a schema that defines no
        ' tables. Text that is not well-formed XML makes ReadXmlSchema throw, and the whole
        ' constructor then fails with that exception.
        If (strSchema IsNot Nothing) Then


            ' A scratch DataSet is used only to parse the schema. It holds tables, columns, keys
            ' and relations but no rows, so the Merge below copies structure alone. The scratch
            ' set is not kept once the constructor returns.
            Dim ds As New DataSet()
            ' StringReader feeds the schema text to XmlTextReader. Both only wrap the in-memory
            ' string, and neither is closed here; they hold no file or network handle.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no "740_368" table, none is added here. The _740_368 property then
            ' returns Nothing, and any tables the schema does hold come in untyped through the
            ' Merge.
            If (ds.Tables("740_368") IsNot Nothing) Then
                ' The typed table built here takes only the name of the schema table. It gets no
                ' columns and no key from InitClass. Its columns arrive through the Merge below,
                ' because MissingSchemaAction.Add copies the missing schema into it.
                Me.Tables.Add(New _740_368DataTable(ds.Tables("740_368")))
            End If
            ' On this path the name and the constraint setting come from the schema, not from
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            ' The schema's constraint setting is applied before the Merge and before
            ' GetSerializationData. The rows that arrive later are therefore checked under the
            ' sender's setting, not under the True that InitClass would use.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges has no effect on row state here, because ds carries no rows.
            ' MissingSchemaAction.Add creates every column, key and relation of ds that this set
            ' lacks, and that includes the columns and primary key of the typed table added above.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must run after the Merge. Until then the typed table has no columns, and
            ' every column field it looks up by name would stay Nothing.
            Me.InitVars()
        Else
            ' An XmlSchema entry holding Nothing leads here. The result has the same shape as a
            ' ds740_368 made with New, and the rows then load into its fixed set of 42 columns.
            Me.InitClass()
        End If
        ' Row data is loaded last, once the table set built above is in place.
        Me.GetSerializationData(info, context)
    End Sub

     ''' <summary>
     ''' Called from the schema branch of the deserializing constructor and from Clone. Any other
     ''' code that adds or replaces the 740_368 table must call it as well, or dt740_368 and the
     ''' table's column fields keep pointing at the old objects.
     ''' </summary>
     Friend Sub InitVars()
        ' The table is looked up by name through the Tables collection. With Option Strict Off the
        ' CType conversion is checked at run time, so a table of this name that is not a
        ' _740_368DataTable would throw InvalidCastException at this point.
        Me.dt740_368 = CType(Me.Tables("740_368"), _740_368DataTable)
        ' The table may be absent after deserialization. The guard leaves dt740_368 as Nothing
        ' instead of failing.
        If Me.dt740_368 IsNot Nothing Then dt740_368.InitVars()
    End Sub

    ''' <summary>
    ''' Runs on the parameterless construction path and on deserialization when the XmlSchema entry
    ''' is Nothing. The schema branch never calls it, which is why that branch sets DataSetName and
    ''' EnforceConstraints itself.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML. Changing it
        ' changes the XML that any reader of this set sees.
        Me.DataSetName = "ds740_368"
        ' With constraints enforced, a duplicate or null key is rejected as soon as a row is added
        ' or its key is changed.
        Me.EnforceConstraints = true

        ' The table builds its columns and key in its own constructor before it joins Tables.
        Me.dt740_368 = New _740_368DataTable()
        ' Once added, the table belongs to this set, so its key constraint is enforced according
        ' to this set's EnforceConstraints from now on.
        Me.Tables.Add(Me.dt740_368)

    End Sub

    ''' <summary>
    ''' Tables and relations are not serialized as properties of this class. The constructors
    ''' rebuild them, the deserializing one from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' InitClass creates no relations, so on the parameterless path Relations is empty. On the
    ''' schema branch the Merge may add relations, and this override keeps them out of property
    ''' serialization as well.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches on the exact runtime type, so a table whose type only derives from objtype is not
    ''' found. The first match wins, and Nothing comes back when no table matches.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' The variable is declared as DataTable, not as the typed class, because after a schema
        ' Merge the collection can hold untyped tables next to the typed one.
        Dim table As DataTable
        ' Tables are visited in the order they were added. On the InitClass path there is exactly
        ' one table, so the loop body runs once.
        For Each table In Me.Tables
            ' This is a test for the same type, not for a base type. GetType(_740_368DataTable)
            ' finds the typed table, while GetType(DataTableBase) finds nothing, since no table's
            ' runtime type is that base class itself.
            If Object.Equals(table.GetType, objtype) Then
                ' The function returns DataTableBase while table is declared as DataTable. Option
                ' Strict Off lets that conversion happen at run time, so a matched table whose
                ' type does not derive from DataTableBase throws InvalidCastException here instead
                ' of being returned.
                Return table
            End If
        Next

        ' Reached both for an empty Tables collection and for a type that no table in it has.
        Return Nothing

    End Function





    ''' <summary>
    ''' Returns Nothing when a deserialized schema had no 740_368 table.
    ''' </summary>
    Public ReadOnly Property _740_368() As _740_368DataTable
        Get
            ' Returns the field cached by InitClass or InitVars and does no fresh lookup. If code
            ' outside these methods replaces the table in Tables, this property keeps returning
            ' the old table until InitVars runs again.
            Return Me.dt740_368
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars points the copy's cached table field at the table now held in the copy's own
        ' Tables collection. Without it the field could refer to a table other than the one the
        ' copy holds.
        Dim cln As ds740_368 = CType(MyBase.Clone, ds740_368)

        ' The base Clone copies structure and no rows, so the copy's typed table starts empty even
        ' when this set holds data.
        cln.InitVars()
        ' The override is declared to return DataSet. Callers cast the result back to ds740_368 to
        ' reach the typed _740_368 property.
        Return cln
    End Function

#Region "Tabella 740_368"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_368DataTable
        Inherits DataTableBase
        Implements global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled either by InitClass or by InitVars. A table built from a schema
        ''' has them only after InitVars runs.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        ''' <summary>
        ''' From dcDatVar onward, each field below holds one column of the table, in the same order
        ''' in which InitClass adds the columns.
        ''' </summary>
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        ''' <summary>
        ''' This field and the next two, together with dcSys_NumArc, hold the four columns of the
        ''' primary key that InitClass builds last.
        ''' </summary>
        Private dcChiavePadreDic As global.System.Data.DataColumn
        Private dcChiavePadreCustom As global.System.Data.DataColumn
        Private dcChiaveCustom As global.System.Data.DataColumn
        ''' <summary>
        ''' The fields from here through dcH_SpeLavCont hold 25 Int64 columns. The row class exposes
        ''' each of them twice: once through a plain property and once through a read-only
        ''' bolNegative overload.
        ''' </summary>
        Private dcH_ValBeniStru As global.System.Data.DataColumn
        Private dcH_CompAttProf As global.System.Data.DataColumn
        Private dcH_AltriProv As global.System.Data.DataColumn
        Private dcH_PlusvPatr As global.System.Data.DataColumn
        Private dcH_TotComp As global.System.Data.DataColumn
        Private dcH_QuoAmmBeniCosto As global.System.Data.DataColumn
        Private dcH_QuoAmmBeniCostoC2 As global.System.Data.DataColumn
        Private dcH_CanoniLocFin As global.System.Data.DataColumn
        Private dcH_CanoniLocFinC2 As global.System.Data.DataColumn
        Private dcH_CanoniLocNoFin As global.System.Data.DataColumn
        Private dcH_SpeseImmob As global.System.Data.DataColumn
        Private dcH_SpeseLavDip As global.System.Data.DataColumn
        Private dcH_CompCorrTerzi As global.System.Data.DataColumn
        Private dcH_IntPas As global.System.Data.DataColumn
        Private dcH_Consumi As global.System.Data.DataColumn
        Private dcH_SpeAlb As global.System.Data.DataColumn
        Private dcH_SpeRapp As global.System.Data.DataColumn
        Private dcH_SpeMaster As global.System.Data.DataColumn
        Private dcH_MinPatr As global.System.Data.DataColumn
        Private dcH_AltreSpe As global.System.Data.DataColumn
        Private dcH_AltreSpeIrap As global.System.Data.DataColumn
        Private dcH_AltreSpeIarpPers As global.System.Data.DataColumn
        Private dcH_AltreSpeIMU As global.System.Data.DataColumn
        Private dcH_TotSpese As global.System.Data.DataColumn
        Private dcH_SpeLavCont As global.System.Data.DataColumn
        ''' <summary>
        ''' A single text column placed between the two runs of Int64 columns.
        ''' </summary>
        Private dcEsenteIva As global.System.Data.DataColumn
        ''' <summary>
        ''' The fields from here through dcAltraIva hold a second run of seven Int64 columns, with
        ''' the same pair of row properties as the first run.
        ''' </summary>
        Private dcVolAff As global.System.Data.DataColumn
        Private dcAltreOp As global.System.Data.DataColumn
        Private dcIva As global.System.Data.DataColumn
        Private dcIvaDiCuiAnniPrec As global.System.Data.DataColumn
        Private dcIvaDiCuiAnnoCorr As global.System.Data.DataColumn
        Private dcAltraIva As global.System.Data.DataColumn
        ''' <summary>
        ''' A key column, even though it is declared after all the data columns.
        ''' </summary>
        Private dcSys_NumArc As global.System.Data.DataColumn
        ''' <summary>
        ''' Holds the autoincrement Int32 column, which is not part of the key.
        ''' </summary>
        Private dcSys_Identity As global.System.Data.DataColumn
        Private dcSys_NumDic As global.System.Data.DataColumn

        ''' <summary>
        ''' Friend, so code outside this assembly cannot create the table with New. Within the
        ''' assembly it is built by ds740_368.InitClass.
        ''' </summary>
        Friend Sub New()
            ' ds740_368.InitVars finds the table by this exact name, so a different name would
            ' leave the dataset's cached field set to Nothing on the next InitVars.
            MyBase.New("740_368")
            ' InitClass runs before the settings below, so the columns and the key already exist
            ' when those base properties are assigned.
            Me.InitClass()
            ' These settings are repeated in the constructor that takes a table. Change both
            ' together.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds no columns, unlike the parameterless constructor. Columns come from the merged
        ''' schema, and InitVars binds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Only TableName is read from the argument. Its columns, key and rows are not copied.
            ' A Nothing argument throws NullReferenceException while the base constructor's
            ' argument is evaluated.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name. If a column is missing from the table, its field
        ''' stays Nothing. The row property for that column then fails with a NullReferenceException
        ''' when it reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for a name it does not hold instead of
            ' throwing. When no exact match exists, it falls back to a match that ignores letter
            ' case.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcH_ValBeniStru = Me.Columns("H_ValBeniStru")
            Me.dcH_CompAttProf = Me.Columns("H_CompAttProf")
            Me.dcH_AltriProv = Me.Columns("H_AltriProv")
            Me.dcH_PlusvPatr = Me.Columns("H_PlusvPatr")
            Me.dcH_TotComp = Me.Columns("H_TotComp")
            Me.dcH_QuoAmmBeniCosto = Me.Columns("H_QuoAmmBeniCosto")
            Me.dcH_QuoAmmBeniCostoC2 = Me.Columns("H_QuoAmmBeniCostoC2")
            Me.dcH_CanoniLocFin = Me.Columns("H_CanoniLocFin")
            Me.dcH_CanoniLocFinC2 = Me.Columns("H_CanoniLocFinC2")
            Me.dcH_CanoniLocNoFin = Me.Columns("H_CanoniLocNoFin")
            Me.dcH_SpeseImmob = Me.Columns("H_SpeseImmob")
            Me.dcH_SpeseLavDip = Me.Columns("H_SpeseLavDip")
            Me.dcH_CompCorrTerzi = Me.Columns("H_CompCorrTerzi")
            Me.dcH_IntPas = Me.Columns("H_IntPas")
            Me.dcH_Consumi = Me.Columns("H_Consumi")
            Me.dcH_SpeAlb = Me.Columns("H_SpeAlb")
            Me.dcH_SpeRapp = Me.Columns("H_SpeRapp")
            Me.dcH_SpeMaster = Me.Columns("H_SpeMaster")
            Me.dcH_MinPatr = Me.Columns("H_MinPatr")
            Me.dcH_AltreSpe = Me.Columns("H_AltreSpe")
            Me.dcH_AltreSpeIrap = Me.Columns("H_AltreSpeIrap")
            Me.dcH_AltreSpeIarpPers = Me.Columns("H_AltreSpeIarpPers")
            Me.dcH_AltreSpeIMU = Me.Columns("H_AltreSpeIMU")
            Me.dcH_TotSpese = Me.Columns("H_TotSpese")
            Me.dcH_SpeLavCont = Me.Columns("H_SpeLavCont")
            Me.dcEsenteIva = Me.Columns("EsenteIva")
            Me.dcVolAff = Me.Columns("VolAff")
            Me.dcAltreOp = Me.Columns("AltreOp")
            Me.dcIva = Me.Columns("Iva")
            Me.dcIvaDiCuiAnniPrec = Me.Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = Me.Columns("IvaDiCuiAnnoCorr")
            Me.dcAltraIva = Me.Columns("AltraIva")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            ' None of these assignments reads another field, so their order does not matter. One
            ' missing column leaves only its own field set to Nothing.
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds 42 columns in a fixed order. On this path their ordinals run from 0 for FLAG to
        ''' 41 for Sys_NumDic, and ItemArray and any access by index follow that order.
        ''' </summary>
        Private Sub InitClass()
            ' A Nothing expression makes each column a stored value rather than a computed one.
            ' MappingType.Element writes the column as a child element when the table is saved as
            ' XML. Every column below uses these same two arguments.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment. Storing a longer string throws
            ' ArgumentException, so FLAG holds at most one character.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' A value of exactly six characters is accepted. A seventh character makes the
            ' assignment to the cell throw, whichever code makes it.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' At most four characters. A five-character value is rejected on assignment, and the
            ' cell keeps what it held before.
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Limited to one character, like FLAG.
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Four characters here plus three in each of the other three key columns gives a
            ' combined key of at most 4 + 3 + 3 + 3 = 13 characters.
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK entry is metadata only. Uniqueness and the key used by Find come from the
            ' constraint at the end of InitClass. Sys_NumArc is part of that key but carries no PK
            ' entry.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The same three-character limit applies to ChiaveCustom and Sys_NumArc.
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' The amount columns accept DBNull. A new row holds DBNull in each of them until a
            ' value is set.
            Me.dcH_ValBeniStru = New Global.System.Data.DataColumn("H_ValBeniStru", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            ' GetType(long) stores Int64, so each amount column holds whole numbers from
            ' -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. No MaxLength applies to
            ' these columns.
            Me.Columns.Add(dcH_ValBeniStru)
            Me.dcH_CompAttProf = New Global.System.Data.DataColumn("H_CompAttProf", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CompAttProf)
            Me.dcH_AltriProv = New Global.System.Data.DataColumn("H_AltriProv", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltriProv)
            Me.dcH_PlusvPatr = New Global.System.Data.DataColumn("H_PlusvPatr", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_PlusvPatr)
            ' H_TotComp has no expression, so its value is stored as written. It is never computed
            ' from the columns added before it.
            Me.dcH_TotComp = New Global.System.Data.DataColumn("H_TotComp", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_TotComp)
            Me.dcH_QuoAmmBeniCosto = New Global.System.Data.DataColumn("H_QuoAmmBeniCosto", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_QuoAmmBeniCosto)
            Me.dcH_QuoAmmBeniCostoC2 = New Global.System.Data.DataColumn("H_QuoAmmBeniCostoC2", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_QuoAmmBeniCostoC2)
            Me.dcH_CanoniLocFin = New Global.System.Data.DataColumn("H_CanoniLocFin", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocFin)
            Me.dcH_CanoniLocFinC2 = New Global.System.Data.DataColumn("H_CanoniLocFinC2", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocFinC2)
            Me.dcH_CanoniLocNoFin = New Global.System.Data.DataColumn("H_CanoniLocNoFin", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocNoFin)
            Me.dcH_SpeseImmob = New Global.System.Data.DataColumn("H_SpeseImmob", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeseImmob)
            Me.dcH_SpeseLavDip = New Global.System.Data.DataColumn("H_SpeseLavDip", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeseLavDip)
            Me.dcH_CompCorrTerzi = New Global.System.Data.DataColumn("H_CompCorrTerzi", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CompCorrTerzi)
            Me.dcH_IntPas = New Global.System.Data.DataColumn("H_IntPas", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_IntPas)
            Me.dcH_Consumi = New Global.System.Data.DataColumn("H_Consumi", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_Consumi)
            ' The amount columns are added one after another without any constraint, default value
            ' or expression, so each one can be set on its own.
            Me.dcH_SpeAlb = New Global.System.Data.DataColumn("H_SpeAlb", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeAlb)
            Me.dcH_SpeRapp = New Global.System.Data.DataColumn("H_SpeRapp", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeRapp)
            Me.dcH_SpeMaster = New Global.System.Data.DataColumn("H_SpeMaster", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeMaster)
            Me.dcH_MinPatr = New Global.System.Data.DataColumn("H_MinPatr", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_MinPatr)
            Me.dcH_AltreSpe = New Global.System.Data.DataColumn("H_AltreSpe", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpe)
            Me.dcH_AltreSpeIrap = New Global.System.Data.DataColumn("H_AltreSpeIrap", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIrap)
            Me.dcH_AltreSpeIarpPers = New Global.System.Data.DataColumn("H_AltreSpeIarpPers", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIarpPers)
            Me.dcH_AltreSpeIMU = New Global.System.Data.DataColumn("H_AltreSpeIMU", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIMU)
            ' Like H_TotComp, H_TotSpese has no expression and holds exactly what was last written
            ' to it.
            Me.dcH_TotSpese = New Global.System.Data.DataColumn("H_TotSpese", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_TotSpese)
            Me.dcH_SpeLavCont = New Global.System.Data.DataColumn("H_SpeLavCont", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeLavCont)
            Me.dcEsenteIva = New Global.System.Data.DataColumn("EsenteIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The only text column among the amounts, limited to one character.
            Me.dcEsenteIva.MaxLength = 1
            Me.Columns.Add(dcEsenteIva)
            ' Opens the second run of Int64 columns, which ends with AltraIva at ordinal 38.
            Me.dcVolAff = New Global.System.Data.DataColumn("VolAff", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcVolAff)
            Me.dcAltreOp = New Global.System.Data.DataColumn("AltreOp", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreOp)
            Me.dcIva = New Global.System.Data.DataColumn("Iva", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcIva)
            Me.dcIvaDiCuiAnniPrec = New Global.System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnniPrec)
            Me.dcIvaDiCuiAnnoCorr = New Global.System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnnoCorr)
            Me.dcAltraIva = New Global.System.Data.DataColumn("AltraIva", GetType(long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcAltraIva)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Sys_NumArc sits at ordinal 39, after all the data columns, yet it comes last of the
            ' four columns in the key.
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Numbers are assigned per table instance: the first new row gets 1, the next 2, and
            ' so on. The column is not part of the key, so FindByKey cannot use it.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, adding three rows to a new table gives Sys_Identity values
            ' 1, 2 and 3. A row made with NewRow but never added still takes a number, so the next
            ' row that is added skips that number.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and refuses DBNull. A row added without a value fails with
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(dcSys_NumDic)
            ' The True argument makes these four columns the primary key. They become
            ' non-nullable, their combination must be unique while EnforceConstraints is on, and
            ' Rows.Find in FindByKey depends on it. The constraint is added last because it refers
            ' to column fields created above. CaseSensitive is left at its default of False, so
            ' keys that differ only in letter case count as duplicates.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_368", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The row class reaches every cell through these accessors. It passes the DataColumn
        ''' object rather than a name, so reading or writing a cell does not repeat the name lookup.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The returned object is the live column. Changing a property on it, such as MaxLength,
        ''' changes the schema for every row in the table, not just for one row.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' This accessor and the other Long column accessors feed both the plain and the
        ''' bolNegative row properties.
        ''' </summary>
        Public ReadOnly Property H_ValBeniStruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_ValBeniStru
            End Get
        End Property

        Public ReadOnly Property H_CompAttProfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_CompAttProf
            End Get
        End Property

        Public ReadOnly Property H_AltriProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_AltriProv
            End Get
        End Property

        Public ReadOnly Property H_PlusvPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_PlusvPatr
            End Get
        End Property

        Public ReadOnly Property H_TotCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_TotComp
            End Get
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_QuoAmmBeniCosto
            End Get
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_QuoAmmBeniCostoC2
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_CanoniLocFin
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocFinC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_CanoniLocFinC2
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocNoFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_CanoniLocNoFin
            End Get
        End Property

        Public ReadOnly Property H_SpeseImmobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeseImmob
            End Get
        End Property

        Public ReadOnly Property H_SpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeseLavDip
            End Get
        End Property

        Public ReadOnly Property H_CompCorrTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_CompCorrTerzi
            End Get
        End Property

        Public ReadOnly Property H_IntPasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_IntPas
            End Get
        End Property

        Public ReadOnly Property H_ConsumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_Consumi
            End Get
        End Property

        Public ReadOnly Property H_SpeAlbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeAlb
            End Get
        End Property

        Public ReadOnly Property H_SpeRappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeRapp
            End Get
        End Property

        Public ReadOnly Property H_SpeMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeMaster
            End Get
        End Property

        Public ReadOnly Property H_MinPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_MinPatr
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_AltreSpe
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_AltreSpeIrap
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIarpPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_AltreSpeIarpPers
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_AltreSpeIMU
            End Get
        End Property

        Public ReadOnly Property H_TotSpeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_TotSpese
            End Get
        End Property

        Public ReadOnly Property H_SpeLavContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcH_SpeLavCont
            End Get
        End Property

        ''' <summary>
        ''' The single-character limit that the row property depends on is held on this column
        ''' object.
        ''' </summary>
        Public ReadOnly Property EsenteIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteIva
            End Get
        End Property

        Public ReadOnly Property VolAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVolAff
            End Get
        End Property

        Public ReadOnly Property AltreOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreOp
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIva
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property AltraIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltraIva
            End Get
        End Property

        ''' <summary>
        ''' Returns the fourth key column, whose field InitClass assigns after all the data columns.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' The column's AutoIncrementSeed and AutoIncrementStep can be read or changed through this
        ''' object. A change affects the rows added after it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Valid Item indexes run from 0 to Count - 1. When Count is 0, there is no valid
                ' index at all.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index counts from 0 over Rows. Rows marked Deleted stay in Rows until their changes are
        ''' accepted, so they are counted here and by Count. Reading their fields throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_368Row
            Get
                ' An index below 0 or at Count or above throws IndexOutOfRangeException from the
                ' row collection, before the cast is reached.
                Return CType(Me.Rows(index), _740_368Row)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy's column fields are looked up again by name, so they belong to the copy and
            ' not to this table.
            Dim cln As _740_368DataTable = CType(MyBase.Clone, _740_368DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' The new row is detached. No key or not-null check runs until Add_740_368Row puts it in
        ''' the table.
        ''' </summary>
        Public Function New_740_368Row() As _740_368Row
            ' NewRow fills each column with its default: DBNull where none is set, and the next
            ' Sys_Identity number for the autoincrement column. The Sys_Identity counter therefore
            ' advances at this call, not at Add.
            Return CType(Me.NewRow, _740_368Row)
        End Function
        ''' <summary>
        ''' Rows.Remove drops the row at once and leaves no Deleted state behind. Change tracking
        ''' will therefore not report the row as a deletion.
        ''' </summary>
        Public Sub Remove_740_368Row(ByVal row As _740_368Row)
            ' The row is detached after this call, and since it was made by this table,
            ' Add_740_368Row can put it back in.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding runs the key and not-null rules. A duplicate of the four key values throws
        ''' ConstraintException. A null key column or Sys_NumDic throws NoNullAllowedException. A
        ''' row that already belongs to a table is rejected with ArgumentException.
        ''' </summary>
        Public Sub Add_740_368Row(ByVal row As _740_368Row)
            ' A row created by another table's NewRow is rejected with ArgumentException. A row
            ' may only be added to the table that made it.
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields plain DataRow references. Each can be cast to _740_368Row because
        ''' NewRowFromBuilder always creates that type.
        ''' </summary>
        Public Function GetEnumerator() As global.System.Collections.IEnumerator Implements global.System.Collections.IEnumerable.GetEnumerator
            ' Rows come out in collection order, Deleted rows included. A For Each over the table
            ' must therefore check RowState before it reads any field.
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Every row this table creates is a _740_368Row. This is what lets Item and FindByKey cast
        ''' without checks.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this whenever it creates a row, whether through
            ' New_740_368Row, a Merge or a load. Every stored row therefore gets the typed class.
            Return New _740_368Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base uses this type to allocate row arrays, so arrays returned by calls such as
            ' Select hold _740_368Row elements and can be cast as a whole.
            Return GetType(_740_368Row)
        End Function

        ''' <summary>
        ''' Arguments go in key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc.
        ''' Returns Nothing when no row matches. Letter case is ignored, as it is in the key
        ''' constraint. If the table was rebuilt from a schema without a primary key, Rows.Find
        ''' throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String) As _740_368Row
            ' For example, with one stored row keyed A1, B, C, 001, the call FindByKey("A1", "B",
            ' "C", "001") returns that row, and FindByKey("A1", "B", "C", "002") returns Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_368Row)
        End Function

    End Class
#End Region

#Region "Riga Tabella 740_368"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_368Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table is cached once in the constructor, and every property reaches its
        ''' column through it.
        ''' </summary>
        Private dt740_368 As _740_368DataTable

        ''' <summary>
        ''' Friend, so rows are created only through the table's NewRowFromBuilder and never with
        ''' New from outside the assembly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' With Option Strict Off the cast is checked at run time. The builder always comes
            ' from a _740_368DataTable here, so the cast succeeds for every row that such a table
            ' makes.
            Me.dt740_368 = CType(Me.Table, _740_368DataTable)
        End Sub

        ''' <summary>
        ''' Reads and writes the one-character FLAG cell. Every property of this class follows the
        ''' same pattern of reading the cell, passing it through a base helper and writing it back.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' A read writes only on a change: obj is assigned back to the column after
                ' GetFieldString has seen it, and only if it no longer matches the cell. A plain
                ' get therefore raises none of the row's column-change events. On a row marked
                ' Deleted, the read itself already throws DeletedRowInaccessibleException.
                Dim obj As Object = Me(Me.dt740_368.FLAGColumn)
                ' obj holds the stored cell value, which on a new row is DBNull.Value until a
                ' value is set. The String returned comes from GetFieldString, not from obj
                ' directly.
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.FLAGColumn), obj) Then Me(Me.dt740_368.FLAGColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                ' SetField receives the current value and the new one. Only the write-back on the
                ' next line touches the row, so that is where MaxLength and key-constraint
                ' violations throw.
                Dim obj As Object = Me(Me.dt740_368.FLAGColumn)
                Me.SetField(obj, value, Me.dt740_368.FLAGColumn.ColumnName)
                Me(Me.dt740_368.FLAGColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Text of at most six characters. The limit is checked only at the write-back in the
        ''' setter.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.DatVarColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.DatVarColumn), obj) Then Me(Me.dt740_368.DatVarColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)

                Dim obj As Object = Me(Me.dt740_368.DatVarColumn)
                Me.SetField(obj, value, Me.dt740_368.DatVarColumn.ColumnName)
                ' A value longer than six characters throws ArgumentException here, and the cell
                ' keeps its previous value.
                Me(Me.dt740_368.DatVarColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Text of at most four characters. For example, a five-character value given to the setter
        ''' throws at the write-back.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.OraVarColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.OraVarColumn), obj) Then Me(Me.dt740_368.OraVarColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)

                Dim obj As Object = Me(Me.dt740_368.OraVarColumn)
                Me.SetField(obj, value, Me.dt740_368.OraVarColumn.ColumnName)
                Me(Me.dt740_368.OraVarColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' A one-character text cell with the same limit as FLAG. Its getter and setter are built
        ''' like FLAG's.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.FlagEditColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.FlagEditColumn), obj) Then Me(Me.dt740_368.FlagEditColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.FlagEditColumn)
                Me.SetField(obj, value, Me.dt740_368.FlagEditColumn.ColumnName)
                Me(Me.dt740_368.FlagEditColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' First key column, at most 4 characters. Changing it on a row already in the table is
        ''' checked at once against the keys of the other rows.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                ' Key cells refuse DBNull, so on a row already in the table obj is always a String
                ' here. On a detached new row it may still be DBNull.
                Dim obj As Object = Me(Me.dt740_368.ChiavePadreDicColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.ChiavePadreDicColumn), obj) Then Me(Me.dt740_368.ChiavePadreDicColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.ChiavePadreDicColumn)
                Me.SetField(obj, value, Me.dt740_368.ChiavePadreDicColumn.ColumnName)
                ' For example, take two rows keyed A1, B, C, 001 and A2, B, C, 001. Setting the
                ' second row's value to a1 throws ConstraintException because letter case is
                ' ignored, and the cell keeps A2.
                Me(Me.dt740_368.ChiavePadreDicColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Second key column, at most 3 characters, checked against the other rows like
        ''' ChiavePadreDic.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.ChiavePadreCustomColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.ChiavePadreCustomColumn), obj) Then Me(Me.dt740_368.ChiavePadreCustomColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.ChiavePadreCustomColumn)
                Me.SetField(obj, value, Me.dt740_368.ChiavePadreCustomColumn.ColumnName)
                ' If obj holds DBNull or Nothing after SetField on a row already in the table,
                ' this write-back throws NoNullAllowedException, because key columns refuse nulls.
                Me(Me.dt740_368.ChiavePadreCustomColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Third key column, at most 3 characters, checked against the other rows like
        ''' ChiavePadreDic.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.ChiaveCustomColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.ChiaveCustomColumn), obj) Then Me(Me.dt740_368.ChiaveCustomColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.ChiaveCustomColumn)
                Me.SetField(obj, value, Me.dt740_368.ChiaveCustomColumn.ColumnName)
                ' On a detached row, no uniqueness check runs here. The check happens when the row
                ' is added. Between BeginEdit and EndEdit the check is deferred until EndEdit.
                Me(Me.dt740_368.ChiaveCustomColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False for bolNegative, while the overload passes
        ''' the caller's value. Every Long column follows this pattern.
        ''' </summary>
        Public Property H_ValBeniStru() As Long
            Get
                ' GetFieldlong turns the stored cell into the Long that is returned. On a new row
                ' the cell still holds DBNull here until a value is set.
                Dim obj As Object = Me(Me.dt740_368.H_ValBeniStruColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_ValBeniStruColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_ValBeniStruColumn), obj) Then Me(Me.dt740_368.H_ValBeniStruColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)

                Dim obj As Object = Me(Me.dt740_368.H_ValBeniStruColumn)
                Me.SetField(obj, value, Me.dt740_368.H_ValBeniStruColumn.ColumnName)
                ' This write-back raises the row's ColumnChanging and ColumnChanged events even
                ' when the value is the same as before, unlike the getter's conditional write.
                Me(Me.dt740_368.H_ValBeniStruColumn) = obj
            End Set
        End Property
        Public ReadOnly Property H_ValBeniStru(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_ValBeniStruColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_ValBeniStruColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_ValBeniStruColumn), obj) Then Me(Me.dt740_368.H_ValBeniStruColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_CompAttProf() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CompAttProfColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CompAttProfColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_CompAttProfColumn), obj) Then Me(Me.dt740_368.H_CompAttProfColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_CompAttProfColumn)
                Me.SetField(obj, value, Me.dt740_368.H_CompAttProfColumn.ColumnName)
                ' Each write-back marks an Unchanged row as Modified, even if the new value equals
                ' the old one. The getter's equality test avoids that for plain reads.
                Me(Me.dt740_368.H_CompAttProfColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_CompAttProf(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CompAttProfColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CompAttProfColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_CompAttProfColumn), obj) Then Me(Me.dt740_368.H_CompAttProfColumn) = obj
                Return lng
            End Get
        End Property


        Public Property H_AltriProv() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltriProvColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltriProvColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_AltriProvColumn), obj) Then Me(Me.dt740_368.H_AltriProvColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_AltriProvColumn)
                Me.SetField(obj, value, Me.dt740_368.H_AltriProvColumn.ColumnName)
                Me(Me.dt740_368.H_AltriProvColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The argument picks the overload: H_AltriProv reads with False and H_AltriProv(True)
        ''' reads with True. This form has no setter, so assignments must use the plain property.
        ''' </summary>
        Public ReadOnly Property H_AltriProv(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltriProvColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltriProvColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_AltriProvColumn), obj) Then Me(Me.dt740_368.H_AltriProvColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_PlusvPatr() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_PlusvPatrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_PlusvPatrColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_PlusvPatrColumn), obj) Then Me(Me.dt740_368.H_PlusvPatrColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                ' On a detached row, the value is stored but no constraint runs until the row is
                ' added to the table.
                Dim obj As Object = Me(Me.dt740_368.H_PlusvPatrColumn)
                Me.SetField(obj, value, Me.dt740_368.H_PlusvPatrColumn.ColumnName)
                Me(Me.dt740_368.H_PlusvPatrColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_PlusvPatr(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_PlusvPatrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_PlusvPatrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_PlusvPatrColumn), obj) Then Me(Me.dt740_368.H_PlusvPatrColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_TotComp() As Long
            Get
                ' Reading the total does not add up the other amount columns. It returns whatever
                ' was last stored in H_TotComp.
                Dim obj As Object = Me(Me.dt740_368.H_TotCompColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_TotCompColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_TotCompColumn), obj) Then Me(Me.dt740_368.H_TotCompColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_TotCompColumn)
                Me.SetField(obj, value, Me.dt740_368.H_TotCompColumn.ColumnName)
                Me(Me.dt740_368.H_TotCompColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_TotComp(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_TotCompColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_TotCompColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_TotCompColumn), obj) Then Me(Me.dt740_368.H_TotCompColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_QuoAmmBeniCosto() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_QuoAmmBeniCostoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_QuoAmmBeniCostoColumn), obj) Then Me(Me.dt740_368.H_QuoAmmBeniCostoColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoColumn)
                Me.SetField(obj, value, Me.dt740_368.H_QuoAmmBeniCostoColumn.ColumnName)
                Me(Me.dt740_368.H_QuoAmmBeniCostoColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_QuoAmmBeniCosto(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_QuoAmmBeniCostoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_QuoAmmBeniCostoColumn), obj) Then Me(Me.dt740_368.H_QuoAmmBeniCostoColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' This column is separate from H_QuoAmmBeniCosto, so setting one leaves the other
        ''' untouched.
        ''' </summary>
        Public Property H_QuoAmmBeniCostoC2() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_QuoAmmBeniCostoC2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column), obj) Then Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column)
                Me.SetField(obj, value, Me.dt740_368.H_QuoAmmBeniCostoC2Column.ColumnName)
                Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column) = obj
            End Set
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoC2(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_QuoAmmBeniCostoC2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column), obj) Then Me(Me.dt740_368.H_QuoAmmBeniCostoC2Column) = obj
                Return lng
            End Get
        End Property

        Public Property H_CanoniLocFin() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocFinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocFinColumn), obj) Then Me(Me.dt740_368.H_CanoniLocFinColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinColumn)
                Me.SetField(obj, value, Me.dt740_368.H_CanoniLocFinColumn.ColumnName)
                Me(Me.dt740_368.H_CanoniLocFinColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocFin(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocFinColumn), obj) Then Me(Me.dt740_368.H_CanoniLocFinColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' A separate column from H_CanoniLocFin. Each has its own pair of properties and its own
        ''' cell.
        ''' </summary>
        Public Property H_CanoniLocFinC2() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinC2Column)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocFinC2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocFinC2Column), obj) Then Me(Me.dt740_368.H_CanoniLocFinC2Column) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinC2Column)
                Me.SetField(obj, value, Me.dt740_368.H_CanoniLocFinC2Column.ColumnName)
                Me(Me.dt740_368.H_CanoniLocFinC2Column) = obj
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocFinC2(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocFinC2Column)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocFinC2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocFinC2Column), obj) Then Me(Me.dt740_368.H_CanoniLocFinC2Column) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' Backed by the last of the three CanoniLoc columns, and read and written with the same
        ''' Int64 pattern.
        ''' </summary>
        Public Property H_CanoniLocNoFin() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocNoFinColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocNoFinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocNoFinColumn), obj) Then Me(Me.dt740_368.H_CanoniLocNoFinColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocNoFinColumn)
                Me.SetField(obj, value, Me.dt740_368.H_CanoniLocNoFinColumn.ColumnName)
                Me(Me.dt740_368.H_CanoniLocNoFinColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocNoFin(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CanoniLocNoFinColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CanoniLocNoFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_CanoniLocNoFinColumn), obj) Then Me(Me.dt740_368.H_CanoniLocNoFinColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_SpeseImmob() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeseImmobColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeseImmobColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeseImmobColumn), obj) Then Me(Me.dt740_368.H_SpeseImmobColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeseImmobColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeseImmobColumn.ColumnName)
                ' The Long value always fits, since the column type is Int64.
                Me(Me.dt740_368.H_SpeseImmobColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeseImmob(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeseImmobColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeseImmobColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeseImmobColumn), obj) Then Me(Me.dt740_368.H_SpeseImmobColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_SpeseLavDip() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeseLavDipColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeseLavDipColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeseLavDipColumn), obj) Then Me(Me.dt740_368.H_SpeseLavDipColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeseLavDipColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeseLavDipColumn.ColumnName)
                ' If a ColumnChanging handler throws, the write-back fails and the cell keeps its
                ' old value.
                Me(Me.dt740_368.H_SpeseLavDipColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeseLavDip(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeseLavDipColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeseLavDipColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeseLavDipColumn), obj) Then Me(Me.dt740_368.H_SpeseLavDipColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_CompCorrTerzi() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CompCorrTerziColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CompCorrTerziColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_CompCorrTerziColumn), obj) Then Me(Me.dt740_368.H_CompCorrTerziColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_CompCorrTerziColumn)
                Me.SetField(obj, value, Me.dt740_368.H_CompCorrTerziColumn.ColumnName)
                Me(Me.dt740_368.H_CompCorrTerziColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_CompCorrTerzi(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_CompCorrTerziColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_CompCorrTerziColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_CompCorrTerziColumn), obj) Then Me(Me.dt740_368.H_CompCorrTerziColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' Read and write go through H_IntPasColumn, so this property breaks if InitVars left that
        ''' field set to Nothing.
        ''' </summary>
        Public Property H_IntPas() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_IntPasColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_IntPasColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_IntPasColumn), obj) Then Me(Me.dt740_368.H_IntPasColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_IntPasColumn)
                Me.SetField(obj, value, Me.dt740_368.H_IntPasColumn.ColumnName)
                Me(Me.dt740_368.H_IntPasColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_IntPas(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_IntPasColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_IntPasColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_IntPasColumn), obj) Then Me(Me.dt740_368.H_IntPasColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_Consumi() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_ConsumiColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_ConsumiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_ConsumiColumn), obj) Then Me(Me.dt740_368.H_ConsumiColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_ConsumiColumn)
                Me.SetField(obj, value, Me.dt740_368.H_ConsumiColumn.ColumnName)
                Me(Me.dt740_368.H_ConsumiColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_Consumi(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_ConsumiColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_ConsumiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_ConsumiColumn), obj) Then Me(Me.dt740_368.H_ConsumiColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' The three properties from here, H_SpeAlb, H_SpeRapp and H_SpeMaster, each map to their
        ''' own column and share no state.
        ''' </summary>
        Public Property H_SpeAlb() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeAlbColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeAlbColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeAlbColumn), obj) Then Me(Me.dt740_368.H_SpeAlbColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeAlbColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeAlbColumn.ColumnName)
                Me(Me.dt740_368.H_SpeAlbColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeAlb(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeAlbColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeAlbColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeAlbColumn), obj) Then Me(Me.dt740_368.H_SpeAlbColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_SpeRapp() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeRappColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeRappColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeRappColumn), obj) Then Me(Me.dt740_368.H_SpeRappColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeRappColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeRappColumn.ColumnName)
                Me(Me.dt740_368.H_SpeRappColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeRapp(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeRappColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeRappColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeRappColumn), obj) Then Me(Me.dt740_368.H_SpeRappColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_SpeMaster() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeMasterColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeMasterColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeMasterColumn), obj) Then Me(Me.dt740_368.H_SpeMasterColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeMasterColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeMasterColumn.ColumnName)
                Me(Me.dt740_368.H_SpeMasterColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeMaster(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeMasterColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeMasterColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeMasterColumn), obj) Then Me(Me.dt740_368.H_SpeMasterColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_MinPatr() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_MinPatrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_MinPatrColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_MinPatrColumn), obj) Then Me(Me.dt740_368.H_MinPatrColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_MinPatrColumn)
                Me.SetField(obj, value, Me.dt740_368.H_MinPatrColumn.ColumnName)
                Me(Me.dt740_368.H_MinPatrColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_MinPatr(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_MinPatrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_MinPatrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_MinPatrColumn), obj) Then Me(Me.dt740_368.H_MinPatrColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' There are four separate AltreSpe columns, this one plus the Irap, IarpPers and IMU
        ''' variants. Setting one does not change the others.
        ''' </summary>
        Public Property H_AltreSpe() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeColumn), obj) Then Me(Me.dt740_368.H_AltreSpeColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeColumn)
                Me.SetField(obj, value, Me.dt740_368.H_AltreSpeColumn.ColumnName)
                Me(Me.dt740_368.H_AltreSpeColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_AltreSpe(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeColumn), obj) Then Me(Me.dt740_368.H_AltreSpeColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_AltreSpeIrap() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIrapColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIrapColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIrapColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIrapColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIrapColumn)
                Me.SetField(obj, value, Me.dt740_368.H_AltreSpeIrapColumn.ColumnName)
                Me(Me.dt740_368.H_AltreSpeIrapColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIrap(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIrapColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIrapColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIrapColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIrapColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_AltreSpeIarpPers() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIarpPersColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIarpPersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIarpPersColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIarpPersColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIarpPersColumn)
                Me.SetField(obj, value, Me.dt740_368.H_AltreSpeIarpPersColumn.ColumnName)
                Me(Me.dt740_368.H_AltreSpeIarpPersColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIarpPers(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIarpPersColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIarpPersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIarpPersColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIarpPersColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_AltreSpeIMU() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIMUColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIMUColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIMUColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIMUColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIMUColumn)
                Me.SetField(obj, value, Me.dt740_368.H_AltreSpeIMUColumn.ColumnName)
                Me(Me.dt740_368.H_AltreSpeIMUColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIMU(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_AltreSpeIMUColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_AltreSpeIMUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_AltreSpeIMUColumn), obj) Then Me(Me.dt740_368.H_AltreSpeIMUColumn) = obj
                Return lng
            End Get
        End Property

        Public Property H_TotSpese() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_TotSpeseColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_TotSpeseColumn.ColumnName, False)
                ' Like the getter of H_TotComp, this one writes back only when the cell no longer
                ' matches obj.
                If Not Object.Equals(Me(Me.dt740_368.H_TotSpeseColumn), obj) Then Me(Me.dt740_368.H_TotSpeseColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_TotSpeseColumn)
                Me.SetField(obj, value, Me.dt740_368.H_TotSpeseColumn.ColumnName)
                Me(Me.dt740_368.H_TotSpeseColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_TotSpese(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_TotSpeseColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_TotSpeseColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_TotSpeseColumn), obj) Then Me(Me.dt740_368.H_TotSpeseColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' The last property of the first Int64 run, at ordinal 31 on the InitClass path.
        ''' </summary>
        Public Property H_SpeLavCont() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeLavContColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeLavContColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeLavContColumn), obj) Then Me(Me.dt740_368.H_SpeLavContColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.H_SpeLavContColumn)
                Me.SetField(obj, value, Me.dt740_368.H_SpeLavContColumn.ColumnName)
                Me(Me.dt740_368.H_SpeLavContColumn) = obj
            End Set
        End Property

        Public ReadOnly Property H_SpeLavCont(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.H_SpeLavContColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.H_SpeLavContColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.H_SpeLavContColumn), obj) Then Me(Me.dt740_368.H_SpeLavContColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' At most one character; a longer string throws on the write-back.
        ''' </summary>
        Public Property EsenteIva() As String
            Get
                Dim obj As Object = Me(Me.dt740_368.EsenteIvaColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.EsenteIvaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.EsenteIvaColumn), obj) Then Me(Me.dt740_368.EsenteIvaColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.EsenteIvaColumn)
                Me.SetField(obj, value, Me.dt740_368.EsenteIvaColumn.ColumnName)
                ' For example, the value S is stored, while SI throws at this write-back.
                Me(Me.dt740_368.EsenteIvaColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The first property of the second Int64 run, which ends with AltraIva.
        ''' </summary>
        Public Property VolAff() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.VolAffColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.VolAffColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.VolAffColumn), obj) Then Me(Me.dt740_368.VolAffColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.VolAffColumn)
                Me.SetField(obj, value, Me.dt740_368.VolAffColumn.ColumnName)
                Me(Me.dt740_368.VolAffColumn) = obj
            End Set
        End Property

        Public ReadOnly Property VolAff(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.VolAffColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.VolAffColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.VolAffColumn), obj) Then Me(Me.dt740_368.VolAffColumn) = obj
                Return lng
            End Get
        End Property

        Public Property AltreOp() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.AltreOpColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.AltreOpColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.AltreOpColumn), obj) Then Me(Me.dt740_368.AltreOpColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.AltreOpColumn)
                Me.SetField(obj, value, Me.dt740_368.AltreOpColumn.ColumnName)
                Me(Me.dt740_368.AltreOpColumn) = obj
            End Set
        End Property

        Public ReadOnly Property AltreOp(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.AltreOpColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.AltreOpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.AltreOpColumn), obj) Then Me(Me.dt740_368.AltreOpColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' Iva and the two IvaDiCui columns after it are separate cells. Nothing in this table
        ''' keeps them in any relation to each other.
        ''' </summary>
        Public Property Iva() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.IvaColumn), obj) Then Me(Me.dt740_368.IvaColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.IvaColumn)
                Me.SetField(obj, value, Me.dt740_368.IvaColumn.ColumnName)
                Me(Me.dt740_368.IvaColumn) = obj
            End Set
        End Property

        Public ReadOnly Property Iva(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.IvaColumn), obj) Then Me(Me.dt740_368.IvaColumn) = obj
                Return lng
            End Get
        End Property

        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnniPrecColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaDiCuiAnniPrecColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.IvaDiCuiAnniPrecColumn), obj) Then Me(Me.dt740_368.IvaDiCuiAnniPrecColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnniPrecColumn)
                Me.SetField(obj, value, Me.dt740_368.IvaDiCuiAnniPrecColumn.ColumnName)
                Me(Me.dt740_368.IvaDiCuiAnniPrecColumn) = obj
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrec(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnniPrecColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.IvaDiCuiAnniPrecColumn), obj) Then Me(Me.dt740_368.IvaDiCuiAnniPrecColumn) = obj
                Return lng
            End Get
        End Property

        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaDiCuiAnnoCorrColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn), obj) Then Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn)
                Me.SetField(obj, value, Me.dt740_368.IvaDiCuiAnnoCorrColumn.ColumnName)
                Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn) = obj
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn), obj) Then Me(Me.dt740_368.IvaDiCuiAnnoCorrColumn) = obj
                Return lng
            End Get
        End Property

        Public Property AltraIva() As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.AltraIvaColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.AltraIvaColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_368.AltraIvaColumn), obj) Then Me(Me.dt740_368.AltraIvaColumn) = obj
                Return lng
            End Get
            Set(ByVal value As Long)
                Dim obj As Object = Me(Me.dt740_368.AltraIvaColumn)
                Me.SetField(obj, value, Me.dt740_368.AltraIvaColumn.ColumnName)
                Me(Me.dt740_368.AltraIvaColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload of the last Long column, built the same way as the other
        ''' bolNegative forms.
        ''' </summary>
        Public ReadOnly Property AltraIva(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_368.AltraIvaColumn)
                Dim lng As Long = Me.GetFieldlong(obj, Me.dt740_368.AltraIvaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_368.AltraIvaColumn), obj) Then Me(Me.dt740_368.AltraIvaColumn) = obj
                Return lng
            End Get
        End Property

        ''' <summary>
        ''' Fourth key column, at most 3 characters. It is the only key column without a PK extended
        ''' property.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' For example, two rows may share the other three key values if their Sys_NumArc
                ' values differ, such as 001 and 002. Setting both to 001 makes the second
                ' write-back throw.
                Dim obj As Object = Me(Me.dt740_368.Sys_NumArcColumn)
                Dim str As String = Me.GetFieldString(obj, Me.dt740_368.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.Sys_NumArcColumn), obj) Then Me(Me.dt740_368.Sys_NumArcColumn) = obj
                Return str
            End Get
            Set(ByVal value As String)
                Dim obj As Object = Me(Me.dt740_368.Sys_NumArcColumn)
                Me.SetField(obj, value, Me.dt740_368.Sys_NumArcColumn.ColumnName)
                ' Changing this cell on a row already in the table rechecks the whole four-column
                ' key against every other row.
                Me(Me.dt740_368.Sys_NumArcColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by autoincrement. A value set here is stored as given and not checked
        ''' for uniqueness.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim obj As Object = Me(Me.dt740_368.Sys_IdentityColumn)
                ' The value returned is the number given by NewRow, unless it has since been
                ' overwritten through the setter below.
                Dim i As Integer = Me.GetFieldInt(obj, Me.dt740_368.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.Sys_IdentityColumn), obj) Then Me(Me.dt740_368.Sys_IdentityColumn) = obj
                Return i
            End Get
            Set(ByVal value As Integer)
                Dim obj As Object = Me(Me.dt740_368.Sys_IdentityColumn)
                Me.SetField(obj, value, Me.dt740_368.Sys_IdentityColumn.ColumnName)
                ' The write-back still runs the column's AllowDBNull False rule, so a null left in
                ' obj throws NoNullAllowedException.
                Me(Me.dt740_368.Sys_IdentityColumn) = obj
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, since the column refuses DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim obj As Object = Me(Me.dt740_368.Sys_NumDicColumn)
                ' Before the first assignment to a new row, the cell holds DBNull, and the
                ' conversion to an Integer is left to GetFieldInt.
                Dim i As Integer = Me.GetFieldInt(obj, Me.dt740_368.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_368.Sys_NumDicColumn), obj) Then Me(Me.dt740_368.Sys_NumDicColumn) = obj
                Return i
            End Get
            Set(ByVal value As Integer)
                Dim obj As Object = Me(Me.dt740_368.Sys_NumDicColumn)
                ' For example, a row from New_740_368Row that has its four key values but no
                ' Sys_NumDic fails at Add_740_368Row. Setting Sys_NumDic to 1 first lets it in.
                Me.SetField(obj, value, Me.dt740_368.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_368.Sys_NumDicColumn) = obj
            End Set
        End Property

    End Class
#End Region

End Class

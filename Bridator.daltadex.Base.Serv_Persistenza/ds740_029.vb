Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over the members of this class and its nested
''' classes.
''' </summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds740_029
    Inherits DataSetBase

    ''' <summary>
    ''' Written only by InitClass and InitVars; every other member just reads it. It is Nothing
    ''' whenever Tables held no table named 740_029 at the most recent InitVars call, and the
    ''' _740_029 property then returns Nothing as well.
    ''' </summary>
    Private dt740_029 As _740_029DataTable

#Region "COSTRUTTORI"
    ''' <summary>
    ''' Builds a ready instance from code. After MyBase.New, InitClass sets the name and constraint
    ''' enforcement and adds one empty typed table with its 76 columns and its key. No InitVars call
    ''' is needed on this path: InitClass assigns the table field, and the table's own InitClass
    ''' assigns each column field as it creates the column.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It names no base constructor, so VB calls the parameterless
    ''' one, and all restoring is done here.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' There are two paths. With a schema in the stream, the tables are rebuilt from it.
        ' Without one, InitClass builds them from code. Either way the rows are read
        ' afterwards by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' info.GetValue throws SerializationException when the stream has no XmlSchema entry at
        ' all. The Else branch is therefore reached only when the entry exists and holds Nothing,
        ' and a missing entry ends the constructor with that exception before either path runs.
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet that holds only the schema read from the string. It is never kept:
            ' its table is used for the name check and then merged into this instance, so the
            ' restored state lives only here.
            Dim ds As New DataSet()
            ' The schema text is read through a StringReader wrapped in an XmlTextReader. Text
            ' that is not a readable XML schema makes ReadXmlSchema throw, and the constructor
            ' fails before any table is added to this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the stored schema has no table named 740_029, none is added. InitVars then
            ' leaves the table field, and so the _740_029 property, as Nothing.
            If Not (ds.Tables("740_029") Is Nothing) Then
                ' The typed table must be added before the merge. Otherwise Merge with
                ' MissingSchemaAction.Add would create a plain DataTable named 740_029, and
                ' the CType in InitVars would then throw InvalidCastException. The constructor
                ' used here copies only the table name, and the columns arrive with the merge.
                Me.Tables.Add(New _740_029DataTable(ds.Tables("740_029")))
            End If
            ' The name and constraint enforcement come from the stored schema rather than from
            ' InitClass. A stream saved with EnforceConstraints False is restored with it off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge must run before InitVars. InitVars looks the columns up by name and would
            ' get Nothing for every field while the typed table is still empty.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Besides the table field, this call also binds the 76 column fields of the typed
            ' table to the merged columns. A column missing from the stored schema leaves only its
            ' own field Nothing, and the matching Column property then returns Nothing.
            InitVars()
        Else
            ' On this path the name and EnforceConstraints come from InitClass, as ds740_029 and
            ' True, because there is no stored schema to supply them. GetSerializationData below
            ' then fills the freshly built table.
            InitClass()
        End If
        ' Rows are read only after the tables exist, whichever path ran, so the data has a
        ' schema to land in.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

#Region "INIT"

    ''' <summary>
    ''' Points the table field, and through the table's InitVars its column fields, at whatever
    ''' Tables already holds. It creates nothing. The deserialization constructor and Clone call it
    ''' once the table exists, and calling it a second time just assigns the same references again.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup uses the literal name 740_029, which must match the name the table
        ' constructors pass to their base. A table stored under any other name leaves the field
        ' Nothing.
        Me.dt740_029 = CType(Me.Tables("740_029"), _740_029DataTable)
        ' The test matters for a deserialized schema without the table. After InitClass the table
        ' is present, so the column fields are always rebound on that path.
        If Not Me.dt740_029 Is Nothing Then
            ' Runs only when the table exists. Without it the column fields are never bound.
            Me.dt740_029.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Runs once per instance, either from the parameterless constructor or from the
    ''' deserialization constructor when no schema is stored. A second call on the same instance
    ''' would add another table named 740_029, and Tables.Add refuses that with
    ''' DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_029"
        ' With enforcement on, key and null violations throw as soon as a row is added or
        ' changed, not at a later save.
        MyBase.EnforceConstraints = True


        ' The table is kept in a field as well as in Tables, so the typed property needs no
        ' lookup by name.
        Me.dt740_029 = New _740_029DataTable()
        ' Adding the table makes this DataSet its owner. A DataTable belongs to at most one
        ' DataSet, so the table held in the field cannot be added to another DataSet until it is
        ' removed from this one.
        MyBase.Tables.Add(Me.dt740_029)
    End Sub

#End Region

#Region "SERIALIZE"
    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties from being written by designer
    ''' serialization. The tables are rebuilt by InitClass or from the serialized schema
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The class defines a single table and adds no DataRelation, so Relations starts empty.
    ''' Returning False also keeps designer serialization from writing any relation added later at
    ''' run time.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region "GET TABELLE"
    ''' <summary>
    ''' Searches Tables one by one, comparing runtime types. With the single table defined here,
    ''' GetTabellaByType(GetType(ds740_029._740_029DataTable)) returns the same object as the
    ''' _740_029 property, while GetType(DataTableBase) or GetType(DataTable) returns Nothing. A
    ''' Nothing objtype matches no table, because Object.Equals of a type and Nothing is False, so
    ''' the result is Nothing there too.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        ' Tables are visited in the order they were added. Here that means at most one comparison,
        ' or none when a deserialized schema had no table.
        For Each dt In Me.Tables
            ' Only an exact type match counts, so a table of a type derived from objtype does
            ' not match. Returns Nothing when no table matches.
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast throws InvalidCastException if the matching table is not a
                ' DataTableBase.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "PROPERTY"
    ''' <summary>
    ''' Returns Nothing after deserializing a schema that has no table 740_029.
    ''' </summary>
    Public ReadOnly Property _740_029() As _740_029DataTable
        Get
            ' The field changes only when InitClass or InitVars runs. Removing the table from
            ' Tables does not clear it, so the property keeps returning the removed table until
            ' InitVars runs again.
            Return Me.dt740_029
        End Get
    End Property
#End Region

#Region "CLONE"
    ''' <summary>
    ''' DataSet.Clone copies the schema, constraints included, but no rows, and this override only
    ''' repairs the typed field on the new instance. DataSet.Copy builds its result through Clone,
    ''' so a copy gets the same rebinding before its rows are filled in.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone creates the new object from this instance's own runtime type, which is
        ' why the cast to ds740_029 succeeds.
        Dim cln As ds740_029 = CType(MyBase.Clone, ds740_029)
        ' The base Clone produces a new instance with the same schema. InitVars then points
        ' dt740_029 at the clone's own table, so the clone's typed property does not return
        ' this instance's table.
        cln.InitVars()
        Return cln
    End Function
#End Region

    ''' <summary>
    ''' Typed table whose 76 columns are also held in fields. The parameterless constructor creates
    ''' the columns in InitClass. The constructor that takes another table gets its columns from a
    ''' later merge and binds them with InitVars. Rows are created as _740_029Row by
    ''' NewRowFromBuilder, and IEnumerable lets For Each walk them.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_029DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one column of this table. The Column properties return these
        ''' fields, and every row property reads and writes through them. A field stays Nothing when
        ''' InitVars finds no column of that name, and the matching row property then hands
        ''' MyBase.Item a Nothing column.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTipContr As DataColumn
        Private dcCodFisContr As DataColumn
        Private dcAnnoEserc As DataColumn
        Private dcAnnoAcq As DataColumn
        Private dcDichAssSI As DataColumn
        Private dcDichAssNO As DataColumn
        Private dcRevOpz As DataColumn
        Private dcCittITASI As DataColumn
        Private dcCittITANO As DataColumn
        ''' <summary>
        ''' The CodEstAltro fields run from C3 to C5. This table has no C1 or C2 column in that
        ''' series.
        ''' </summary>
        Private dcCodEstAltroC3 As DataColumn
        Private dcCodEstAltroC4 As DataColumn
        Private dcCodEstAltroC5 As DataColumn
        Private dcAIRE_SI As DataColumn
        Private dcAIRE_NO As DataColumn
        Private dcAIRE_AnnoIscr As DataColumn
        Private dcAIRE_CodEst As DataColumn
        Private dcAIRE_AnnoCanc As DataColumn
        Private dcITA_SI As DataColumn
        Private dcITA_NO As DataColumn
        Private dcITA_AnnoIscr As DataColumn
        Private dcITA_CodEst As DataColumn
        Private dcITA_AnnoCanc As DataColumn
        ''' <summary>
        ''' Four Giuri fields, C1 to C4. InitClass gives each of their columns a three-character
        ''' limit.
        ''' </summary>
        Private dcGiuri_CodEstC1 As DataColumn
        Private dcGiuri_CodEstC2 As DataColumn
        Private dcGiuri_CodEstC3 As DataColumn
        Private dcGiuri_CodEstC4 As DataColumn
        ''' <summary>
        ''' The NR fields cover the numbers 8 to 27. That is twenty numbers with an _SI and an _NO
        ''' column each, which makes 40 of the 76 column fields.
        ''' </summary>
        Private dcNR8_SI As DataColumn
        Private dcNR8_NO As DataColumn
        Private dcNR9_SI As DataColumn
        Private dcNR9_NO As DataColumn
        Private dcNR10_SI As DataColumn
        Private dcNR10_NO As DataColumn
        Private dcNR11_SI As DataColumn
        Private dcNR11_NO As DataColumn
        Private dcNR12_SI As DataColumn
        Private dcNR12_NO As DataColumn
        Private dcNR13_SI As DataColumn
        Private dcNR13_NO As DataColumn
        Private dcNR14_SI As DataColumn
        Private dcNR14_NO As DataColumn
        Private dcNR15_SI As DataColumn
        Private dcNR15_NO As DataColumn
        Private dcNR16_SI As DataColumn
        Private dcNR16_NO As DataColumn
        Private dcNR17_SI As DataColumn
        Private dcNR17_NO As DataColumn
        Private dcNR18_SI As DataColumn
        Private dcNR18_NO As DataColumn
        Private dcNR19_SI As DataColumn
        Private dcNR19_NO As DataColumn
        Private dcNR20_SI As DataColumn
        Private dcNR20_NO As DataColumn
        Private dcNR21_SI As DataColumn
        Private dcNR21_NO As DataColumn
        Private dcNR22_SI As DataColumn
        Private dcNR22_NO As DataColumn
        Private dcNR23_SI As DataColumn
        Private dcNR23_NO As DataColumn
        Private dcNR24_SI As DataColumn
        Private dcNR24_NO As DataColumn
        Private dcNR25_SI As DataColumn
        Private dcNR25_NO As DataColumn
        Private dcNR26_SI As DataColumn
        Private dcNR26_NO As DataColumn
        Private dcNR27_SI As DataColumn
        Private dcNR27_NO As DataColumn
        ''' <summary>
        ''' In this last group, NumSezIII is Int16 and Sys_Identity and Sys_NumDic are Int32, and
        ''' only Sys_NumArc is a string. Together with TipContr these three are the four columns of
        ''' the table that do not hold strings.
        ''' </summary>
        Private dcNumSezIII As DataColumn
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' Sys_Identity is the auto-increment column, but it is not part of the primary key, which
        ''' uses Sys_NumArc instead. Two rows may therefore share ChiavePadre and ChiaveCustom only
        ''' if their Sys_NumArc values differ.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "COSTRUTTORI"
        ''' <summary>
        ''' Friend, so only code in this assembly, such as ds740_029.InitClass, creates a table this
        ''' way. InitClass runs before the base values are assigned, so the columns and Uqc740_029
        ''' already exist when those assignments run.
        ''' </summary>
        Friend Sub New()
            ' The name 740_029 must stay equal to the literal that ds740_029.InitVars and the
            ' deserialization constructor use to find the table by name.
            MyBase.New("740_029")
            InitClass()

            ' The same values are set in the other constructor, and the two must be changed
            ' together.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"


            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Used during deserialization. It copies only the table name and does not call
        ''' InitClass, so the columns come from the merged schema and InitVars binds them
        ''' afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only TableName is read from the argument. The table passed in is neither kept nor
            ' changed, and a Nothing argument throws NullReferenceException here, before any base
            ' value is set.
            MyBase.New(table.TableName)
            ' These base values repeat those of the parameterless constructor and must stay
            ' equal to them, or a deserialized table would differ from a newly built one.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"


            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"

        End Sub
#End Region

#Region "INIT"
        ''' <summary>
        ''' Binds each column field by name. It is used after deserialization and cloning, where
        ''' the columns exist but InitClass has not run. The names here must match those given
        ''' in InitClass exactly, or the field stays Nothing.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing rather than throwing when the name is absent. A schema
            ' missing one column therefore leaves only that field unset, and the other lookups
            ' still bind. The 76 names and their order are the same as in InitClass.
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadre = Columns("ChiavePadre")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcTipContr = Columns("TipContr")
            Me.dcCodFisContr = Columns("CodFisContr")
            Me.dcAnnoEserc = Columns("AnnoEserc")
            Me.dcAnnoAcq = Columns("AnnoAcq")
            Me.dcDichAssSI = Columns("DichAssSI")
            Me.dcDichAssNO = Columns("DichAssNO")
            Me.dcRevOpz = Columns("RevOpz")
            Me.dcCittITASI = Columns("CittITASI")
            Me.dcCittITANO = Columns("CittITANO")
            Me.dcCodEstAltroC3 = Columns("CodEstAltroC3")
            Me.dcCodEstAltroC4 = Columns("CodEstAltroC4")
            Me.dcCodEstAltroC5 = Columns("CodEstAltroC5")
            Me.dcAIRE_SI = Columns("AIRE_SI")
            Me.dcAIRE_NO = Columns("AIRE_NO")
            Me.dcAIRE_AnnoIscr = Columns("AIRE_AnnoIscr")
            Me.dcAIRE_CodEst = Columns("AIRE_CodEst")
            Me.dcAIRE_AnnoCanc = Columns("AIRE_AnnoCanc")
            Me.dcITA_SI = Columns("ITA_SI")
            Me.dcITA_NO = Columns("ITA_NO")
            Me.dcITA_AnnoIscr = Columns("ITA_AnnoIscr")
            Me.dcITA_CodEst = Columns("ITA_CodEst")
            Me.dcITA_AnnoCanc = Columns("ITA_AnnoCanc")
            Me.dcGiuri_CodEstC1 = Columns("Giuri_CodEstC1")
            Me.dcGiuri_CodEstC2 = Columns("Giuri_CodEstC2")
            Me.dcGiuri_CodEstC3 = Columns("Giuri_CodEstC3")
            Me.dcGiuri_CodEstC4 = Columns("Giuri_CodEstC4")
            Me.dcNR8_SI = Columns("NR8_SI")
            Me.dcNR8_NO = Columns("NR8_NO")
            Me.dcNR9_SI = Columns("NR9_SI")
            Me.dcNR9_NO = Columns("NR9_NO")
            Me.dcNR10_SI = Columns("NR10_SI")
            Me.dcNR10_NO = Columns("NR10_NO")
            Me.dcNR11_SI = Columns("NR11_SI")
            Me.dcNR11_NO = Columns("NR11_NO")
            Me.dcNR12_SI = Columns("NR12_SI")
            Me.dcNR12_NO = Columns("NR12_NO")
            Me.dcNR13_SI = Columns("NR13_SI")
            Me.dcNR13_NO = Columns("NR13_NO")
            Me.dcNR14_SI = Columns("NR14_SI")
            Me.dcNR14_NO = Columns("NR14_NO")
            Me.dcNR15_SI = Columns("NR15_SI")
            Me.dcNR15_NO = Columns("NR15_NO")
            Me.dcNR16_SI = Columns("NR16_SI")
            Me.dcNR16_NO = Columns("NR16_NO")
            Me.dcNR17_SI = Columns("NR17_SI")
            Me.dcNR17_NO = Columns("NR17_NO")
            Me.dcNR18_SI = Columns("NR18_SI")
            Me.dcNR18_NO = Columns("NR18_NO")
            Me.dcNR19_SI = Columns("NR19_SI")
            Me.dcNR19_NO = Columns("NR19_NO")
            Me.dcNR20_SI = Columns("NR20_SI")
            Me.dcNR20_NO = Columns("NR20_NO")
            Me.dcNR21_SI = Columns("NR21_SI")
            Me.dcNR21_NO = Columns("NR21_NO")
            Me.dcNR22_SI = Columns("NR22_SI")
            Me.dcNR22_NO = Columns("NR22_NO")
            Me.dcNR23_SI = Columns("NR23_SI")
            Me.dcNR23_NO = Columns("NR23_NO")
            Me.dcNR24_SI = Columns("NR24_SI")
            Me.dcNR24_NO = Columns("NR24_NO")
            Me.dcNR25_SI = Columns("NR25_SI")
            Me.dcNR25_NO = Columns("NR25_NO")
            Me.dcNR26_SI = Columns("NR26_SI")
            Me.dcNR26_NO = Columns("NR26_NO")
            Me.dcNR27_SI = Columns("NR27_SI")
            Me.dcNR27_NO = Columns("NR27_NO")
            ' Sys_Identity is bound by name only. Its AutoIncrement, seed and step come from
            ' whatever schema supplied the column, because this method does not set them.
            Me.dcNumSezIII = Columns("NumSezIII")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the schema in code. MaxLength makes a string column reject longer values with
        ''' ArgumentException: CodFisContr allows 16 characters, so a 17-character value throws.
        ''' Each yes/no answer is a pair of one-character columns (..._SI and ..._NO), and no
        ''' constraint here ties a pair together, so keeping them consistent is left to callers.
        ''' </summary>
        Private Sub InitClass()
            ' Each column uses the four-argument DataColumn constructor. A Nothing expression
            ' makes it a stored column rather than a computed one, and MappingType.Element makes
            ' WriteXml write its value as a child element. Of the 76 columns, 72 are strings: 51
            ' allow one character, 11 allow three, 8 allow four, one allows six and one allows
            ' sixteen.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            ' DatVar allows six characters, so a seven-character value throws ArgumentException
            ' when written. The length is the only rule on this column, so the form of the text is
            ' not checked.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            ' OraVar allows four characters. A value of length 4 is stored, and one of length 5
            ' throws ArgumentException.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is the first of the three key columns, so it is also the first value
            ' FindByKey takes. It allows four characters.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata only and carries no constraint.
            ' Uniqueness and Rows.Find come from Uqc740_029, which also includes Sys_NumArc.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom carries the PK entry just as ChiavePadre does. Sys_NumArc, the third
            ' key column, carries none, so code that reads this marker finds two columns, while
            ' Uqc740_029 uses three.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' No range is set on the column itself. The 0, 1, 2 limit exists only in the
            ' TipContr setter of the row, so values that are loaded, merged or written through
            ' the column directly are not checked.
            Me.dcTipContr = New DataColumn("TipContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipContr)
            Me.dcCodFisContr = New DataColumn("CodFisContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisContr.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisContr)
            ' Years are held as four-character strings, not as numbers, so no numeric range
            ' applies.
            Me.dcAnnoEserc = New DataColumn("AnnoEserc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoEserc.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoEserc)
            Me.dcAnnoAcq = New DataColumn("AnnoAcq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoAcq.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoAcq)
            ' The DichAss pair is the first of the one-character pairs. Like every later pair,
            ' both of its columns accept null, so a new row holds DBNull in each until one is set.
            Me.dcDichAssSI = New DataColumn("DichAssSI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichAssSI.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichAssSI)
            Me.dcDichAssNO = New DataColumn("DichAssNO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichAssNO.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichAssNO)
            ' RevOpz is a single one-character column with no _NO partner, unlike the pairs on
            ' either side of it.
            Me.dcRevOpz = New DataColumn("RevOpz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRevOpz.MaxLength = 1
            MyBase.Columns.Add(Me.dcRevOpz)
            Me.dcCittITASI = New DataColumn("CittITASI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCittITASI.MaxLength = 1
            MyBase.Columns.Add(Me.dcCittITASI)
            Me.dcCittITANO = New DataColumn("CittITANO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCittITANO.MaxLength = 1
            MyBase.Columns.Add(Me.dcCittITANO)
            Me.dcCodEstAltroC3 = New DataColumn("CodEstAltroC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstAltroC3.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEstAltroC3)
            Me.dcCodEstAltroC4 = New DataColumn("CodEstAltroC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstAltroC4.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEstAltroC4)
            Me.dcCodEstAltroC5 = New DataColumn("CodEstAltroC5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstAltroC5.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEstAltroC5)
            ' The AIRE group has five columns: an SI and NO pair of one character each, AnnoIscr
            ' and AnnoCanc of four, and CodEst of three. The ITA group below repeats the same five
            ' shapes with the same lengths.
            Me.dcAIRE_SI = New DataColumn("AIRE_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAIRE_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcAIRE_SI)
            Me.dcAIRE_NO = New DataColumn("AIRE_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAIRE_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcAIRE_NO)
            Me.dcAIRE_AnnoIscr = New DataColumn("AIRE_AnnoIscr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAIRE_AnnoIscr.MaxLength = 4
            MyBase.Columns.Add(Me.dcAIRE_AnnoIscr)
            Me.dcAIRE_CodEst = New DataColumn("AIRE_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAIRE_CodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcAIRE_CodEst)
            Me.dcAIRE_AnnoCanc = New DataColumn("AIRE_AnnoCanc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAIRE_AnnoCanc.MaxLength = 4
            MyBase.Columns.Add(Me.dcAIRE_AnnoCanc)
            Me.dcITA_SI = New DataColumn("ITA_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcITA_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcITA_SI)
            Me.dcITA_NO = New DataColumn("ITA_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcITA_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcITA_NO)
            Me.dcITA_AnnoIscr = New DataColumn("ITA_AnnoIscr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcITA_AnnoIscr.MaxLength = 4
            MyBase.Columns.Add(Me.dcITA_AnnoIscr)
            Me.dcITA_CodEst = New DataColumn("ITA_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcITA_CodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcITA_CodEst)
            Me.dcITA_AnnoCanc = New DataColumn("ITA_AnnoCanc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcITA_AnnoCanc.MaxLength = 4
            MyBase.Columns.Add(Me.dcITA_AnnoCanc)
            ' All four Giuri columns allow three characters, the same limit as the CodEst columns
            ' of the AIRE and ITA groups.
            Me.dcGiuri_CodEstC1 = New DataColumn("Giuri_CodEstC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiuri_CodEstC1.MaxLength = 3
            MyBase.Columns.Add(Me.dcGiuri_CodEstC1)
            Me.dcGiuri_CodEstC2 = New DataColumn("Giuri_CodEstC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiuri_CodEstC2.MaxLength = 3
            MyBase.Columns.Add(Me.dcGiuri_CodEstC2)
            Me.dcGiuri_CodEstC3 = New DataColumn("Giuri_CodEstC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiuri_CodEstC3.MaxLength = 3
            MyBase.Columns.Add(Me.dcGiuri_CodEstC3)
            Me.dcGiuri_CodEstC4 = New DataColumn("Giuri_CodEstC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiuri_CodEstC4.MaxLength = 3
            MyBase.Columns.Add(Me.dcGiuri_CodEstC4)
            ' The NR pairs from 8 to 27 all follow one pattern: an _SI column and then an _NO
            ' column, each with MaxLength 1. A new pair needs a field, a lookup in InitVars, a
            ' block here, a Column property and a row property, all spelled the same, or InitVars
            ' will not bind it.
            Me.dcNR8_SI = New DataColumn("NR8_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR8_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR8_SI)
            Me.dcNR8_NO = New DataColumn("NR8_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR8_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR8_NO)
            Me.dcNR9_SI = New DataColumn("NR9_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR9_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR9_SI)
            Me.dcNR9_NO = New DataColumn("NR9_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR9_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR9_NO)
            Me.dcNR10_SI = New DataColumn("NR10_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR10_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR10_SI)
            Me.dcNR10_NO = New DataColumn("NR10_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR10_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR10_NO)
            Me.dcNR11_SI = New DataColumn("NR11_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR11_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR11_SI)
            Me.dcNR11_NO = New DataColumn("NR11_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR11_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR11_NO)
            Me.dcNR12_SI = New DataColumn("NR12_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR12_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR12_SI)
            Me.dcNR12_NO = New DataColumn("NR12_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR12_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR12_NO)
            Me.dcNR13_SI = New DataColumn("NR13_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR13_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR13_SI)
            Me.dcNR13_NO = New DataColumn("NR13_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR13_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR13_NO)
            Me.dcNR14_SI = New DataColumn("NR14_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR14_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR14_SI)
            Me.dcNR14_NO = New DataColumn("NR14_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR14_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR14_NO)
            Me.dcNR15_SI = New DataColumn("NR15_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR15_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR15_SI)
            Me.dcNR15_NO = New DataColumn("NR15_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR15_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR15_NO)
            Me.dcNR16_SI = New DataColumn("NR16_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR16_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR16_SI)
            Me.dcNR16_NO = New DataColumn("NR16_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR16_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR16_NO)
            Me.dcNR17_SI = New DataColumn("NR17_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR17_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR17_SI)
            Me.dcNR17_NO = New DataColumn("NR17_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR17_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR17_NO)
            Me.dcNR18_SI = New DataColumn("NR18_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR18_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR18_SI)
            Me.dcNR18_NO = New DataColumn("NR18_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR18_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR18_NO)
            Me.dcNR19_SI = New DataColumn("NR19_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR19_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR19_SI)
            Me.dcNR19_NO = New DataColumn("NR19_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR19_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR19_NO)
            Me.dcNR20_SI = New DataColumn("NR20_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR20_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR20_SI)
            Me.dcNR20_NO = New DataColumn("NR20_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR20_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR20_NO)
            Me.dcNR21_SI = New DataColumn("NR21_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR21_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR21_SI)
            Me.dcNR21_NO = New DataColumn("NR21_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR21_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR21_NO)
            Me.dcNR22_SI = New DataColumn("NR22_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR22_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR22_SI)
            Me.dcNR22_NO = New DataColumn("NR22_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR22_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR22_NO)
            Me.dcNR23_SI = New DataColumn("NR23_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR23_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR23_SI)
            Me.dcNR23_NO = New DataColumn("NR23_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR23_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR23_NO)
            Me.dcNR24_SI = New DataColumn("NR24_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR24_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR24_SI)
            Me.dcNR24_NO = New DataColumn("NR24_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR24_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR24_NO)
            Me.dcNR25_SI = New DataColumn("NR25_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR25_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR25_SI)
            Me.dcNR25_NO = New DataColumn("NR25_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR25_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR25_NO)
            Me.dcNR26_SI = New DataColumn("NR26_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR26_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR26_SI)
            Me.dcNR26_NO = New DataColumn("NR26_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR26_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR26_NO)
            Me.dcNR27_SI = New DataColumn("NR27_SI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR27_SI.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR27_SI)
            Me.dcNR27_NO = New DataColumn("NR27_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNR27_NO.MaxLength = 1
            MyBase.Columns.Add(Me.dcNR27_NO)
            ' Int16 column, range -32768 to 32767; no further limit is set.
            Me.dcNumSezIII = New DataColumn("NumSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIII)
            ' Sys_NumArc is the third key column and allows three characters. With ChiavePadre at
            ' 4 and ChiaveCustom at 3, a full key holds at most 4 + 3 + 3 = 10 characters across
            ' its three values.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity rejects nulls, but auto-increment fills it, so it need not be set
            ' by hand.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Values are generated in memory per table. With seed 1 and step 1, the first row
            ' gets 1, the next 2, and so on.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default. It must be set before the row is added, or Rows.Add
            ' throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The True argument makes this the primary key over ChiavePadre, ChiaveCustom and
            ' Sys_NumArc, in that order. FindByKey relies on it, and the key makes those three
            ' columns reject nulls. With EnforceConstraints on, adding a row whose three
            ' values equal those of an existing row throws ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_029", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

#End Region

#Region "PROPERTY"
        ''' <summary>
        ''' Each Column property returns its cached field directly, with no lookup. After a
        ''' deserialization that lacked a column, the matching property returns Nothing.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property TipContrColumn() As DataColumn
            Get
                Return Me.dcTipContr
            End Get
        End Property
        Public ReadOnly Property CodFisContrColumn() As DataColumn
            Get
                Return Me.dcCodFisContr
            End Get
        End Property
        Public ReadOnly Property AnnoEsercColumn() As DataColumn
            Get
                Return Me.dcAnnoEserc
            End Get
        End Property
        Public ReadOnly Property AnnoAcqColumn() As DataColumn
            Get
                Return Me.dcAnnoAcq
            End Get
        End Property
        Public ReadOnly Property DichAssSIColumn() As DataColumn
            Get
                Return Me.dcDichAssSI
            End Get
        End Property
        Public ReadOnly Property DichAssNOColumn() As DataColumn
            Get
                Return Me.dcDichAssNO
            End Get
        End Property
        Public ReadOnly Property RevOpzColumn() As DataColumn
            Get
                Return Me.dcRevOpz
            End Get
        End Property
        Public ReadOnly Property CittITASIColumn() As DataColumn
            Get
                Return Me.dcCittITASI
            End Get
        End Property
        Public ReadOnly Property CittITANOColumn() As DataColumn
            Get
                Return Me.dcCittITANO
            End Get
        End Property
        Public ReadOnly Property CodEstAltroC3Column() As DataColumn
            Get
                Return Me.dcCodEstAltroC3
            End Get
        End Property
        Public ReadOnly Property CodEstAltroC4Column() As DataColumn
            Get
                Return Me.dcCodEstAltroC4
            End Get
        End Property
        Public ReadOnly Property CodEstAltroC5Column() As DataColumn
            Get
                Return Me.dcCodEstAltroC5
            End Get
        End Property
        Public ReadOnly Property AIRE_SIColumn() As DataColumn
            Get
                Return Me.dcAIRE_SI
            End Get
        End Property
        Public ReadOnly Property AIRE_NOColumn() As DataColumn
            Get
                Return Me.dcAIRE_NO
            End Get
        End Property
        Public ReadOnly Property AIRE_AnnoIscrColumn() As DataColumn
            Get
                Return Me.dcAIRE_AnnoIscr
            End Get
        End Property
        Public ReadOnly Property AIRE_CodEstColumn() As DataColumn
            Get
                Return Me.dcAIRE_CodEst
            End Get
        End Property
        Public ReadOnly Property AIRE_AnnoCancColumn() As DataColumn
            Get
                Return Me.dcAIRE_AnnoCanc
            End Get
        End Property
        Public ReadOnly Property ITA_SIColumn() As DataColumn
            Get
                Return Me.dcITA_SI
            End Get
        End Property
        Public ReadOnly Property ITA_NOColumn() As DataColumn
            Get
                Return Me.dcITA_NO
            End Get
        End Property
        Public ReadOnly Property ITA_AnnoIscrColumn() As DataColumn
            Get
                Return Me.dcITA_AnnoIscr
            End Get
        End Property
        Public ReadOnly Property ITA_CodEstColumn() As DataColumn
            Get
                Return Me.dcITA_CodEst
            End Get
        End Property
        Public ReadOnly Property ITA_AnnoCancColumn() As DataColumn
            Get
                Return Me.dcITA_AnnoCanc
            End Get
        End Property
        Public ReadOnly Property Giuri_CodEstC1Column() As DataColumn
            Get
                Return Me.dcGiuri_CodEstC1
            End Get
        End Property
        Public ReadOnly Property Giuri_CodEstC2Column() As DataColumn
            Get
                Return Me.dcGiuri_CodEstC2
            End Get
        End Property
        Public ReadOnly Property Giuri_CodEstC3Column() As DataColumn
            Get
                Return Me.dcGiuri_CodEstC3
            End Get
        End Property
        Public ReadOnly Property Giuri_CodEstC4Column() As DataColumn
            Get
                Return Me.dcGiuri_CodEstC4
            End Get
        End Property
        ''' <summary>
        ''' There is a read-only Column property for each column, including all 40 NR pair columns.
        ''' Read-only covers only the property: the returned DataColumn can still be changed through
        ''' the reference.
        ''' </summary>
        Public ReadOnly Property NR8_SIColumn() As DataColumn
            Get
                Return Me.dcNR8_SI
            End Get
        End Property
        Public ReadOnly Property NR8_NOColumn() As DataColumn
            Get
                Return Me.dcNR8_NO
            End Get
        End Property
        Public ReadOnly Property NR9_SIColumn() As DataColumn
            Get
                Return Me.dcNR9_SI
            End Get
        End Property
        Public ReadOnly Property NR9_NOColumn() As DataColumn
            Get
                Return Me.dcNR9_NO
            End Get
        End Property
        Public ReadOnly Property NR10_SIColumn() As DataColumn
            Get
                Return Me.dcNR10_SI
            End Get
        End Property
        Public ReadOnly Property NR10_NOColumn() As DataColumn
            Get
                Return Me.dcNR10_NO
            End Get
        End Property
        Public ReadOnly Property NR11_SIColumn() As DataColumn
            Get
                Return Me.dcNR11_SI
            End Get
        End Property
        Public ReadOnly Property NR11_NOColumn() As DataColumn
            Get
                Return Me.dcNR11_NO
            End Get
        End Property
        Public ReadOnly Property NR12_SIColumn() As DataColumn
            Get
                Return Me.dcNR12_SI
            End Get
        End Property
        Public ReadOnly Property NR12_NOColumn() As DataColumn
            Get
                Return Me.dcNR12_NO
            End Get
        End Property
        Public ReadOnly Property NR13_SIColumn() As DataColumn
            Get
                Return Me.dcNR13_SI
            End Get
        End Property
        Public ReadOnly Property NR13_NOColumn() As DataColumn
            Get
                Return Me.dcNR13_NO
            End Get
        End Property
        Public ReadOnly Property NR14_SIColumn() As DataColumn
            Get
                Return Me.dcNR14_SI
            End Get
        End Property
        Public ReadOnly Property NR14_NOColumn() As DataColumn
            Get
                Return Me.dcNR14_NO
            End Get
        End Property
        Public ReadOnly Property NR15_SIColumn() As DataColumn
            Get
                Return Me.dcNR15_SI
            End Get
        End Property
        Public ReadOnly Property NR15_NOColumn() As DataColumn
            Get
                Return Me.dcNR15_NO
            End Get
        End Property
        Public ReadOnly Property NR16_SIColumn() As DataColumn
            Get
                Return Me.dcNR16_SI
            End Get
        End Property
        Public ReadOnly Property NR16_NOColumn() As DataColumn
            Get
                Return Me.dcNR16_NO
            End Get
        End Property
        Public ReadOnly Property NR17_SIColumn() As DataColumn
            Get
                Return Me.dcNR17_SI
            End Get
        End Property
        Public ReadOnly Property NR17_NOColumn() As DataColumn
            Get
                Return Me.dcNR17_NO
            End Get
        End Property
        Public ReadOnly Property NR18_SIColumn() As DataColumn
            Get
                Return Me.dcNR18_SI
            End Get
        End Property
        Public ReadOnly Property NR18_NOColumn() As DataColumn
            Get
                Return Me.dcNR18_NO
            End Get
        End Property
        Public ReadOnly Property NR19_SIColumn() As DataColumn
            Get
                Return Me.dcNR19_SI
            End Get
        End Property
        Public ReadOnly Property NR19_NOColumn() As DataColumn
            Get
                Return Me.dcNR19_NO
            End Get
        End Property
        Public ReadOnly Property NR20_SIColumn() As DataColumn
            Get
                Return Me.dcNR20_SI
            End Get
        End Property
        Public ReadOnly Property NR20_NOColumn() As DataColumn
            Get
                Return Me.dcNR20_NO
            End Get
        End Property
        Public ReadOnly Property NR21_SIColumn() As DataColumn
            Get
                Return Me.dcNR21_SI
            End Get
        End Property
        Public ReadOnly Property NR21_NOColumn() As DataColumn
            Get
                Return Me.dcNR21_NO
            End Get
        End Property
        Public ReadOnly Property NR22_SIColumn() As DataColumn
            Get
                Return Me.dcNR22_SI
            End Get
        End Property
        Public ReadOnly Property NR22_NOColumn() As DataColumn
            Get
                Return Me.dcNR22_NO
            End Get
        End Property
        Public ReadOnly Property NR23_SIColumn() As DataColumn
            Get
                Return Me.dcNR23_SI
            End Get
        End Property
        Public ReadOnly Property NR23_NOColumn() As DataColumn
            Get
                Return Me.dcNR23_NO
            End Get
        End Property
        Public ReadOnly Property NR24_SIColumn() As DataColumn
            Get
                Return Me.dcNR24_SI
            End Get
        End Property
        Public ReadOnly Property NR24_NOColumn() As DataColumn
            Get
                Return Me.dcNR24_NO
            End Get
        End Property
        Public ReadOnly Property NR25_SIColumn() As DataColumn
            Get
                Return Me.dcNR25_SI
            End Get
        End Property
        Public ReadOnly Property NR25_NOColumn() As DataColumn
            Get
                Return Me.dcNR25_NO
            End Get
        End Property
        Public ReadOnly Property NR26_SIColumn() As DataColumn
            Get
                Return Me.dcNR26_SI
            End Get
        End Property
        Public ReadOnly Property NR26_NOColumn() As DataColumn
            Get
                Return Me.dcNR26_NO
            End Get
        End Property
        Public ReadOnly Property NR27_SIColumn() As DataColumn
            Get
                Return Me.dcNR27_SI
            End Get
        End Property
        Public ReadOnly Property NR27_NOColumn() As DataColumn
            Get
                Return Me.dcNR27_NO
            End Get
        End Property
        Public ReadOnly Property NumSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumSezIII
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count. It counts rows in every state except those removed.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default property, so a table can be indexed directly by row position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_029Row
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count - 1.
                Return CType(Me.Rows(index), _740_029Row)
            End Get
        End Property
#End Region

#Region "CLONE NEW FIND GET SET REMOVE"
        ''' <summary>
        ''' DataTable.Clone copies columns and constraints but no rows, and the new table belongs to
        ''' no DataSet. Without the InitVars call the clone's fields would not point at the clone's
        ''' own columns, and its Column properties and row properties would work against the wrong
        ''' objects.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_029DataTable = CType(MyBase.Clone, _740_029DataTable)
            ' Rebinds the column fields by name, so they refer to the clone's columns rather
            ' than to this table's.
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' NewRow gives each column its default, which is DBNull for every column here except
        ''' Sys_Identity. The auto-increment value is taken when the row is created, not when it is
        ''' added. Two calls that yield 1 and 2, followed by an Add of only the second row, leave
        ''' the added row holding 2.
        ''' </summary>
        Public Function New_740_029Row() As _740_029Row
            ' The row returned is detached. It is not part of the table until it is passed to
            ' Add_740_029Row.
            Return CType(MyBase.NewRow, _740_029Row)
        End Function

        ''' <summary>
        ''' The row must belong to this table, or Rows.Remove throws. Once removed, the row is
        ''' detached and holds no data, so reading its values afterwards throws
        ''' RowNotInTableException instead of returning the old values.
        ''' </summary>
        Public Sub Remove_740_029Row(ByVal row As _740_029Row)
            ' Rows.Remove deletes the row and accepts that change at once. The row leaves no
            ' Deleted state behind for a later save to detect.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' A row can be added only when ChiavePadre, ChiaveCustom, Sys_NumArc and Sys_NumDic hold
        ''' values. A row from New_740_029Row already has its Sys_Identity number. Rows keyed (A, B,
        ''' 001) and (A, B, 002) can both be added, because the key matches only when all three
        ''' values are equal.
        ''' </summary>
        Public Sub Add_740_029Row(ByVal row As _740_029Row)
            ' A row that already belongs to a table is refused by Rows.Add. The key and
            ' non-null rules are checked here.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Rows still lists rows in the Deleted state until changes are accepted, so a For Each
        ''' over the table can reach rows whose current values are gone.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields rows typed as Object. Each one is a _740_029Row because of
            ' NewRowFromBuilder.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' This makes NewRow, and so every row in Rows, a _740_029Row. The casts in Item,
            ' New_740_029Row and the enumerator depend on it.
            Return New _740_029Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it where it needs the row type
        ''' rather than a row, such as for arrays of rows it returns. It must name the same class
        ''' that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_029Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches by the primary key that Uqc740_029 sets, not by looking at each row
        ''' in turn. A value longer than its column's MaxLength matches nothing, because no stored
        ''' value in that column can be that long.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_029Row
            ' The values must be given in the order of the key columns: ChiavePadre,
            ' ChiaveCustom, Sys_NumArc. Returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_029Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row for _740_029DataTable. Each property reads the current value of its column through
    ''' MyBase.Item and hands it to a typed getter, or, together with the new value, to SetField.
    ''' Each of the 76 columns has a property.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_029Row
        Inherits DataRowBase

#Region "COSTRUTTORI"
        ''' <summary>
        ''' Called here from NewRowFromBuilder, so each row is created by the table and its Table is
        ''' a _740_029DataTable when the cast below runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached when the row is built. The typed properties always use the
            ' columns of the table that created the row.
            Me.dt740_029 = CType(Me.Table, _740_029DataTable)
        End Sub

#End Region

#Region "PROPERTY"
        ''' <summary>
        ''' Set once in the constructor and never changed. A row removed from the table keeps this
        ''' reference, so its properties still find the right columns, even though the row then has
        ''' no data to read.
        ''' </summary>
        Private dt740_029 As _740_029DataTable

        ''' <summary>
        ''' Every string property follows this shape. The getter passes the current value and the
        ''' column name to GetFieldString, which returns the String. The setter passes the current
        ''' value, the new value and the column name to SetField, which does the write. For FLAG the
        ''' column allows one character, so writing "XY" to it throws ArgumentException.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.FLAGColumn), Me.dt740_029.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.FLAGColumn), Value, Me.dt740_029.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar follow the same shape. Their six- and four-character limits on the
        ''' columns are the only rules, so any text within those lengths is accepted.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.DatVarColumn), Me.dt740_029.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.DatVarColumn), Value, Me.dt740_029.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.OraVarColumn), Me.dt740_029.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.OraVarColumn), Value, Me.dt740_029.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.FlagEditColumn), Me.dt740_029.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.FlagEditColumn), Value, Me.dt740_029.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' On a row already in the table, a write to this key column outside BeginEdit rechecks
        ''' Uqc740_029 straight away when EnforceConstraints is on. If another row then has the same
        ''' three key values, the write throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ChiavePadreColumn), Me.dt740_029.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ChiavePadreColumn), Value, Me.dt740_029.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ChiaveCustomColumn), Me.dt740_029.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ChiaveCustomColumn), Value, Me.dt740_029.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipContr is the only property here that checks its value before storing it.
        ''' </summary>
        Public Property TipContr() As Short
            Get
                ' The getter has no range check, so a value such as 7, stored through a merge, a
                ' load or a direct write to the column, comes back unchanged.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_029.TipContrColumn), Me.dt740_029.TipContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on "0|1|2". The text of a Short never contains "|",
                ' and no other value's text occurs in that string, so it accepts exactly 0, 1
                ' and 2. For example, 12 becomes "12", which is not found, so it is rejected,
                ' and -1 becomes "-1", which is also not found.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value raises no exception. A modal message box is shown and
                    ' the column keeps its previous value, so the caller's code cannot tell
                    ' from the call that the value was refused. MsgBox waits for the user to
                    ' close it, so the setter blocks until then.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipContr della tabella 740_029", Value.ToString))
                    ' Leaving here skips SetField, so nothing is written to the row for a
                    ' rejected value.
                    Exit Property
                End If
                MyBase.SetField(MyBase.Item(Me.dt740_029.TipContrColumn), Value, Me.dt740_029.TipContrColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisContr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CodFisContrColumn), Me.dt740_029.CodFisContrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CodFisContrColumn), Value, Me.dt740_029.CodFisContrColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoEserc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AnnoEsercColumn), Me.dt740_029.AnnoEsercColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AnnoEsercColumn), Value, Me.dt740_029.AnnoEsercColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoAcq() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AnnoAcqColumn), Me.dt740_029.AnnoAcqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AnnoAcqColumn), Value, Me.dt740_029.AnnoAcqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter passes only its own column to SetField, so writing DichAssSI leaves DichAssNO
        ''' as it was. The same holds for every _SI and _NO property below.
        ''' </summary>
        Public Property DichAssSI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.DichAssSIColumn), Me.dt740_029.DichAssSIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.DichAssSIColumn), Value, Me.dt740_029.DichAssSIColumn.ColumnName)
            End Set
        End Property

        Public Property DichAssNO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.DichAssNOColumn), Me.dt740_029.DichAssNOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.DichAssNOColumn), Value, Me.dt740_029.DichAssNOColumn.ColumnName)
            End Set
        End Property

        Public Property RevOpz() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.RevOpzColumn), Me.dt740_029.RevOpzColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.RevOpzColumn), Value, Me.dt740_029.RevOpzColumn.ColumnName)
            End Set
        End Property

        Public Property CittITASI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CittITASIColumn), Me.dt740_029.CittITASIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CittITASIColumn), Value, Me.dt740_029.CittITASIColumn.ColumnName)
            End Set
        End Property

        Public Property CittITANO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CittITANOColumn), Me.dt740_029.CittITANOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CittITANOColumn), Value, Me.dt740_029.CittITANOColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEstAltroC3, C4 and C5 are separate three-character properties. None of them is a key
        ''' column or marked non-null, so each can stay DBNull when the row is added.
        ''' </summary>
        Public Property CodEstAltroC3() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CodEstAltroC3Column), Me.dt740_029.CodEstAltroC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CodEstAltroC3Column), Value, Me.dt740_029.CodEstAltroC3Column.ColumnName)
            End Set
        End Property

        Public Property CodEstAltroC4() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CodEstAltroC4Column), Me.dt740_029.CodEstAltroC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CodEstAltroC4Column), Value, Me.dt740_029.CodEstAltroC4Column.ColumnName)
            End Set
        End Property

        Public Property CodEstAltroC5() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.CodEstAltroC5Column), Me.dt740_029.CodEstAltroC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.CodEstAltroC5Column), Value, Me.dt740_029.CodEstAltroC5Column.ColumnName)
            End Set
        End Property

        Public Property AIRE_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AIRE_SIColumn), Me.dt740_029.AIRE_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AIRE_SIColumn), Value, Me.dt740_029.AIRE_SIColumn.ColumnName)
            End Set
        End Property

        Public Property AIRE_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AIRE_NOColumn), Me.dt740_029.AIRE_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AIRE_NOColumn), Value, Me.dt740_029.AIRE_NOColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AIRE_AnnoIscr and AIRE_AnnoCanc are separate four-character strings, and no code here
        ''' compares one with the other.
        ''' </summary>
        Public Property AIRE_AnnoIscr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AIRE_AnnoIscrColumn), Me.dt740_029.AIRE_AnnoIscrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AIRE_AnnoIscrColumn), Value, Me.dt740_029.AIRE_AnnoIscrColumn.ColumnName)
            End Set
        End Property

        Public Property AIRE_CodEst() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AIRE_CodEstColumn), Me.dt740_029.AIRE_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AIRE_CodEstColumn), Value, Me.dt740_029.AIRE_CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property AIRE_AnnoCanc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.AIRE_AnnoCancColumn), Me.dt740_029.AIRE_AnnoCancColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.AIRE_AnnoCancColumn), Value, Me.dt740_029.AIRE_AnnoCancColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ITA properties match the AIRE ones column for column, with the same lengths, and no
        ''' code here links the two groups.
        ''' </summary>
        Public Property ITA_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ITA_SIColumn), Me.dt740_029.ITA_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ITA_SIColumn), Value, Me.dt740_029.ITA_SIColumn.ColumnName)
            End Set
        End Property

        Public Property ITA_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ITA_NOColumn), Me.dt740_029.ITA_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ITA_NOColumn), Value, Me.dt740_029.ITA_NOColumn.ColumnName)
            End Set
        End Property

        Public Property ITA_AnnoIscr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ITA_AnnoIscrColumn), Me.dt740_029.ITA_AnnoIscrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ITA_AnnoIscrColumn), Value, Me.dt740_029.ITA_AnnoIscrColumn.ColumnName)
            End Set
        End Property

        Public Property ITA_CodEst() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ITA_CodEstColumn), Me.dt740_029.ITA_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ITA_CodEstColumn), Value, Me.dt740_029.ITA_CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property ITA_AnnoCanc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.ITA_AnnoCancColumn), Me.dt740_029.ITA_AnnoCancColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.ITA_AnnoCancColumn), Value, Me.dt740_029.ITA_AnnoCancColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The four Giuri properties are plain three-character strings. None of them takes part in
        ''' the key or in any check.
        ''' </summary>
        Public Property Giuri_CodEstC1() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.Giuri_CodEstC1Column), Me.dt740_029.Giuri_CodEstC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Giuri_CodEstC1Column), Value, Me.dt740_029.Giuri_CodEstC1Column.ColumnName)
            End Set
        End Property

        Public Property Giuri_CodEstC2() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.Giuri_CodEstC2Column), Me.dt740_029.Giuri_CodEstC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Giuri_CodEstC2Column), Value, Me.dt740_029.Giuri_CodEstC2Column.ColumnName)
            End Set
        End Property

        Public Property Giuri_CodEstC3() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.Giuri_CodEstC3Column), Me.dt740_029.Giuri_CodEstC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Giuri_CodEstC3Column), Value, Me.dt740_029.Giuri_CodEstC3Column.ColumnName)
            End Set
        End Property

        Public Property Giuri_CodEstC4() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.Giuri_CodEstC4Column), Me.dt740_029.Giuri_CodEstC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Giuri_CodEstC4Column), Value, Me.dt740_029.Giuri_CodEstC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The 40 NR properties from here to NR27_NO repeat the string shape over one-character
        ''' columns, and none of them needs a value before the row is added.
        ''' </summary>
        Public Property NR8_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR8_SIColumn), Me.dt740_029.NR8_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR8_SIColumn), Value, Me.dt740_029.NR8_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR8_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR8_NOColumn), Me.dt740_029.NR8_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR8_NOColumn), Value, Me.dt740_029.NR8_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR9_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR9_SIColumn), Me.dt740_029.NR9_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR9_SIColumn), Value, Me.dt740_029.NR9_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR9_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR9_NOColumn), Me.dt740_029.NR9_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR9_NOColumn), Value, Me.dt740_029.NR9_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR10_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR10_SIColumn), Me.dt740_029.NR10_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR10_SIColumn), Value, Me.dt740_029.NR10_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR10_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR10_NOColumn), Me.dt740_029.NR10_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR10_NOColumn), Value, Me.dt740_029.NR10_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR11_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR11_SIColumn), Me.dt740_029.NR11_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR11_SIColumn), Value, Me.dt740_029.NR11_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR11_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR11_NOColumn), Me.dt740_029.NR11_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR11_NOColumn), Value, Me.dt740_029.NR11_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR12_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR12_SIColumn), Me.dt740_029.NR12_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR12_SIColumn), Value, Me.dt740_029.NR12_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR12_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR12_NOColumn), Me.dt740_029.NR12_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR12_NOColumn), Value, Me.dt740_029.NR12_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR13_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR13_SIColumn), Me.dt740_029.NR13_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR13_SIColumn), Value, Me.dt740_029.NR13_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR13_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR13_NOColumn), Me.dt740_029.NR13_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR13_NOColumn), Value, Me.dt740_029.NR13_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR14_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR14_SIColumn), Me.dt740_029.NR14_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR14_SIColumn), Value, Me.dt740_029.NR14_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR14_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR14_NOColumn), Me.dt740_029.NR14_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR14_NOColumn), Value, Me.dt740_029.NR14_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR15_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR15_SIColumn), Me.dt740_029.NR15_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR15_SIColumn), Value, Me.dt740_029.NR15_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR15_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR15_NOColumn), Me.dt740_029.NR15_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR15_NOColumn), Value, Me.dt740_029.NR15_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR16_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR16_SIColumn), Me.dt740_029.NR16_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR16_SIColumn), Value, Me.dt740_029.NR16_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR16_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR16_NOColumn), Me.dt740_029.NR16_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR16_NOColumn), Value, Me.dt740_029.NR16_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR17_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR17_SIColumn), Me.dt740_029.NR17_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR17_SIColumn), Value, Me.dt740_029.NR17_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR17_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR17_NOColumn), Me.dt740_029.NR17_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR17_NOColumn), Value, Me.dt740_029.NR17_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR18_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR18_SIColumn), Me.dt740_029.NR18_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR18_SIColumn), Value, Me.dt740_029.NR18_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR18_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR18_NOColumn), Me.dt740_029.NR18_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR18_NOColumn), Value, Me.dt740_029.NR18_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR19_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR19_SIColumn), Me.dt740_029.NR19_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR19_SIColumn), Value, Me.dt740_029.NR19_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR19_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR19_NOColumn), Me.dt740_029.NR19_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR19_NOColumn), Value, Me.dt740_029.NR19_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR20_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR20_SIColumn), Me.dt740_029.NR20_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR20_SIColumn), Value, Me.dt740_029.NR20_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR20_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR20_NOColumn), Me.dt740_029.NR20_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR20_NOColumn), Value, Me.dt740_029.NR20_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR21_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR21_SIColumn), Me.dt740_029.NR21_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR21_SIColumn), Value, Me.dt740_029.NR21_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR21_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR21_NOColumn), Me.dt740_029.NR21_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR21_NOColumn), Value, Me.dt740_029.NR21_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR22_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR22_SIColumn), Me.dt740_029.NR22_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR22_SIColumn), Value, Me.dt740_029.NR22_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR22_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR22_NOColumn), Me.dt740_029.NR22_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR22_NOColumn), Value, Me.dt740_029.NR22_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR23_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR23_SIColumn), Me.dt740_029.NR23_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR23_SIColumn), Value, Me.dt740_029.NR23_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR23_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR23_NOColumn), Me.dt740_029.NR23_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR23_NOColumn), Value, Me.dt740_029.NR23_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR24_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR24_SIColumn), Me.dt740_029.NR24_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR24_SIColumn), Value, Me.dt740_029.NR24_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR24_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR24_NOColumn), Me.dt740_029.NR24_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR24_NOColumn), Value, Me.dt740_029.NR24_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR25_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR25_SIColumn), Me.dt740_029.NR25_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR25_SIColumn), Value, Me.dt740_029.NR25_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR25_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR25_NOColumn), Me.dt740_029.NR25_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR25_NOColumn), Value, Me.dt740_029.NR25_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR26_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR26_SIColumn), Me.dt740_029.NR26_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR26_SIColumn), Value, Me.dt740_029.NR26_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR26_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR26_NOColumn), Me.dt740_029.NR26_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR26_NOColumn), Value, Me.dt740_029.NR26_NOColumn.ColumnName)
            End Set
        End Property

        Public Property NR27_SI() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR27_SIColumn), Me.dt740_029.NR27_SIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR27_SIColumn), Value, Me.dt740_029.NR27_SIColumn.ColumnName)
            End Set
        End Property

        Public Property NR27_NO() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.NR27_NOColumn), Me.dt740_029.NR27_NOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NR27_NOColumn), Value, Me.dt740_029.NR27_NOColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumSezIII is the other Short property besides TipContr. Unlike TipContr's setter, this
        ''' one passes any Short straight to SetField.
        ''' </summary>
        Public Property NumSezIII() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_029.NumSezIIIColumn), Me.dt740_029.NumSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_029.NumSezIIIColumn), Value, Me.dt740_029.NumSezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third of the three FindByKey values. On a row already in the table, a write here
        ''' rechecks Uqc740_029 just as a write to ChiavePadre does.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_029.Sys_NumArcColumn), Me.dt740_029.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Sys_NumArcColumn), Value, Me.dt740_029.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column does not reject values it did not generate, and no unique constraint covers
        ''' it. Two rows given the value 5 through this setter can therefore both be in the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_029.Sys_IdentityColumn), Me.dt740_029.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Sys_IdentityColumn), Value, Me.dt740_029.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is not part of the key, so any number of rows may share the same Sys_NumDic.
        ''' Only its non-null rule applies when the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_029.Sys_NumDicColumn), Me.dt740_029.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_029.Sys_NumDicColumn), Value, Me.dt740_029.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
End Class

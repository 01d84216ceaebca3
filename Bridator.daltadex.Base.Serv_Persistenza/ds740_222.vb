Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed data set holding the single table "740_222". It is marked Serializable and pairs with the
''' protected constructor below for binary serialization.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_222
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the set's table. It must be rebound by InitVars whenever the set's
    ''' tables change; otherwise it points at a table the set no longer holds.
    ''' </summary>
    Dim dt740_222 As _740_222DataTable

    ''' <summary>
    ''' Public construction path. InitClass both creates the typed table and stores it in dt740_222,
    ''' so the _740_222 property returns a usable table as soon as this constructor ends, with no
    ''' separate InitVars call.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. With an "XmlSchema" entry it rebuilds the set from that schema,
    ''' not from InitClass, so columns, lengths and the key come from the serialized schema. If the
    ''' entry is missing altogether, info.GetValue throws a SerializationException before anything
    ''' is built.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The "XmlSchema" entry is read as a String. A stored Nothing leaves strSchema Nothing and
        ' sends construction down the InitClass branch, while a schema string takes the rebuild
        ' branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Without a schema entry the standard table from InitClass is used, and only data is read
        ' below.
        If Not strSchema Is Nothing Then
            ' Scratch set used only to parse the schema text. ReadXmlSchema loads tables, columns
            ' and constraints but no rows, so everything later taken from ds is structure.
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema string is wrapped in a StringReader and then an XmlTextReader, so it is
            ' parsed from memory.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named exactly "740_222" gets a typed wrapper. Any other table in the
            ' schema still enters this set through the Merge below, but as a plain DataTable, and
            ' GetTabellaByType can then meet it while walking Tables.
            If Not (ds.Tables("740_222") Is Nothing) Then

                ' The typed table has to be in Tables before the Merge below. Merge matches tables
                ' by the name "740_222", so the schema's columns land in this typed instance
                ' instead of a plain DataTable. The wrapper starts with no columns because the
                ' constructor at 192 does not run InitClass.
                Me.Tables.Add(New _740_222DataTable(ds.Tables("740_222")))
            End If
            ' The set name and EnforceConstraints are taken from the serialized schema. After
            ' deserialization, constraint checking follows the sender's setting rather than the
            ' True set in InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The schema-only set holds no rows, so this Merge only brings in structure:
            ' MissingSchemaAction.Add adds the schema's columns and constraints to the typed
            ' table. The data is read later by GetSerializationData.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after the Merge, because the columns it binds by name exist only
            ' from this point. Run earlier, every column field would stay Nothing.
            InitVars()
        Else
            ' Same build as the public constructor: InitClass sets the set name,
            ' EnforceConstraints True and the typed table with all its columns and its key.
            ' InitClass assigns dt740_222 itself, so no InitVars call is needed on this branch.
            InitClass()
        End If
        ' Runs last so that serialized rows are read into a set whose tables and columns are
        ' already in place, on both the schema path and the InitClass path.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. Call it whenever the set's tables are replaced, as
    ''' after deserialization or Clone.
    ''' </summary>
    Friend Sub InitVars()

        ' The CType fails if a table named "740_222" exists but is not a _740_222DataTable.
        dt740_222 = CType(Me.Tables("740_222"), _740_222DataTable)
        ' Tolerates a set without a "740_222" table. dt740_222 stays Nothing, and so does the
        ' _740_222 property.
        If Not dt740_222 Is Nothing Then dt740_222.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the empty set with its one typed table. EnforceConstraints True makes duplicate or
    ''' null ChiavePadre values fail as soon as rows are added.
    ''' </summary>
    Private Sub InitClass()

        ' The set name is the root element name when the set is written as XML. On the schema path
        ' of deserialization this value is replaced by the name found in the serialized schema.
        Me.DataSetName = "ds740_222"
        ' Turned on before any row exists, so the unique key on ChiavePadre is checked on every
        ' Add_740_222Row and on every key change from the first row on.
        Me.EnforceConstraints = True
        ' The table constructor runs the table's own InitClass, so this instance already holds its
        ' 91 columns and the ChiavePadre key when it is stored in the field.
        dt740_222 = New _740_222DataTable()
        ' The field and Tables now hold the same instance. Its name "740_222" is the one InitVars
        ' looks up, so a later InitVars rebinds the field to this very table.
        Me.Tables.Add(dt740_222)
    End Sub

    ''' <summary>
    ''' Returns False so that designer serialization does not write out Tables. The constructors
    ''' rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns False so that designer serialization does not write out Relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table in this set by its exact type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Walks Tables in collection order and returns at the first table whose runtime type
        ' equals objtype, so if two tables shared a type only the earlier one would be found. A
        ' set with no tables skips the loop and returns Nothing.
        For Each objtabella As System.Data.DataTable In Me.Tables
            ' Matches the exact runtime type only, so a subclass of objtype is not found. If a
            ' plain table added by a Merge matches objtype, the DirectCast throws an
            ' InvalidCastException.
            If objtabella.GetType.Equals(objtype) Then
                ' The match comes back typed as DataTableBase; a caller that needs the typed
                ' members casts it again, for example to _740_222DataTable.
                Return DirectCast(objtabella, DataTableBase)
            End If
        Next
        ' No table of that exact type is in the set.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing if the set was deserialized from a schema that lacks the "740_222" table.
    ''' </summary>
    Public ReadOnly Property _740_222() As _740_222DataTable
        Get
            ' Returns the cached field rather than searching Tables, so the result is only as
            ' current as the last InitClass or InitVars run on this set.
            Return dt740_222
        End Get
    End Property

    ''' <summary>
    ''' Returns the clone typed as DataSet; callers cast it to ds740_222 to reach the _740_222
    ''' property.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone copies structure and constraints but no rows, so every table in the clone
        ' starts empty.
        Dim cln As ds740_222 = CType(MyBase.Clone, ds740_222)
        ' MyBase.Clone gives a new ds740_222 whose tables were copied from this one. InitVars
        ' rebinds dt740_222 to the table the clone actually holds, so the clone's _740_222
        ' property returns the clone's own table.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "740_222", with one typed column field and one column property per database
    ''' column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_222DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column fields. InitClass sets them when the table is built here, and InitVars rebinds
        ''' them by name when the columns come from elsewhere.
        ''' </summary>
        Dim dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' Holds the DatVar column, a String limited to six characters by InitClass, at ordinal 1.
        ''' </summary>
        Dim dcDatVar As System.Data.DataColumn
        ''' <summary>
        ''' Holds the OraVar column, a String limited to four characters, at ordinal 2.
        ''' </summary>
        Dim dcOraVar As System.Data.DataColumn
        ''' <summary>
        ''' Holds the FlagEdit column, a one-character String like FLAG, at ordinal 3.
        ''' </summary>
        Dim dcFlagEdit As System.Data.DataColumn
        ''' <summary>
        ''' Key column field. FindByKey does not read it; it relies on the primary key held by the
        ''' table's constraint, which InitClass builds on this same column object.
        ''' </summary>
        Dim dcChiavePadre As System.Data.DataColumn
        ''' <summary>
        ''' First Decimal column field. Every field from here down to dcE_NCorr_A_Col holds a
        ''' Decimal column when InitClass builds the table.
        ''' </summary>
        Dim dcNPrec_C_Var As System.Data.DataColumn
        Dim dcNPrec_C_Ali1 As System.Data.DataColumn
        Dim dcNPrec_C_Coa1 As System.Data.DataColumn
        Dim dcNPrec_C_Ali2 As System.Data.DataColumn
        Dim dcNPrec_C_Coa2 As System.Data.DataColumn
        Dim dcE_NPrec_C_Ini1 As System.Data.DataColumn
        Dim dcE_NPrec_C_Fin1 As System.Data.DataColumn
        Dim dcE_NPrec_C_Ini2 As System.Data.DataColumn
        Dim dcE_NPrec_C_Fin2 As System.Data.DataColumn
        Dim dcE_NPrec_C_FinN As System.Data.DataColumn
        Dim dcNPrec_A_Var As System.Data.DataColumn
        Dim dcNPrec_A_Ali1 As System.Data.DataColumn
        Dim dcNPrec_A_Coa1 As System.Data.DataColumn
        Dim dcNPrec_A_Ali2 As System.Data.DataColumn
        Dim dcNPrec_A_Coa2 As System.Data.DataColumn
        Dim dcE_NPrec_A_Ini1 As System.Data.DataColumn
        Dim dcE_NPrec_A_Fin1 As System.Data.DataColumn
        Dim dcE_NPrec_A_Ini2 As System.Data.DataColumn
        Dim dcE_NPrec_A_Fin2 As System.Data.DataColumn
        Dim dcE_NPrec_C_Tit As System.Data.DataColumn
        Dim dcE_NPrec_C_Col As System.Data.DataColumn
        Dim dcE_NPrec_A_Tit As System.Data.DataColumn
        Dim dcE_NPrec_A_Col As System.Data.DataColumn
        ''' <summary>
        ''' Last field of the NPrec block. The NCorr block that follows has no _Var column, only
        ''' Ali, Coa, Ini, Fin, FinN, Tit and Col fields.
        ''' </summary>
        Dim dcE_NPrec_ConMen As System.Data.DataColumn
        Dim dcNCorr_C_Ali1 As System.Data.DataColumn
        Dim dcNCorr_C_Coa1 As System.Data.DataColumn
        Dim dcE_NCorr_C_Ini1 As System.Data.DataColumn
        Dim dcE_NCorr_C_Fin1 As System.Data.DataColumn
        Dim dcNCorr_C_Ali2 As System.Data.DataColumn
        Dim dcNCorr_C_Coa2 As System.Data.DataColumn
        Dim dcE_NCorr_C_Ini2 As System.Data.DataColumn
        Dim dcE_NCorr_C_Fin2 As System.Data.DataColumn
        Dim dcE_NCorr_C_FinN As System.Data.DataColumn
        Dim dcNCorr_A_Ali1 As System.Data.DataColumn
        Dim dcNCorr_A_Coa1 As System.Data.DataColumn
        Dim dcE_NCorr_A_Ini1 As System.Data.DataColumn
        Dim dcE_NCorr_A_Fin1 As System.Data.DataColumn
        Dim dcNCorr_A_Ali2 As System.Data.DataColumn
        Dim dcNCorr_A_Coa2 As System.Data.DataColumn
        Dim dcE_NCorr_A_Ini2 As System.Data.DataColumn
        Dim dcE_NCorr_A_Fin2 As System.Data.DataColumn
        Dim dcE_NCorr_C_Tit As System.Data.DataColumn
        Dim dcE_NCorr_C_Col As System.Data.DataColumn
        Dim dcE_NCorr_A_Tit As System.Data.DataColumn
        Dim dcE_NCorr_A_Col As System.Data.DataColumn
        ''' <summary>
        ''' The only Int16 column field. The row's CalAcII setter limits writes to 0 and 1, while
        ''' the column object bound here takes any Int16.
        ''' </summary>
        Dim dcCalAcII As System.Data.DataColumn
        ''' <summary>
        ''' Decimal columns resume here and continue through dcP_MagistratiNew; dcSys_Identity at
        ''' the end is the one Int32 column.
        ''' </summary>
        Dim dcP_TrattPens As System.Data.DataColumn
        Dim dcP_Redd_Ali1 As System.Data.DataColumn
        Dim dcP_Redd_Ali2 As System.Data.DataColumn
        Dim dcP_1Acc As System.Data.DataColumn
        Dim dcP_2Acc As System.Data.DataColumn
        Dim dcE_P_MaxContr As System.Data.DataColumn
        Dim dcE_P_MaxContCorr As System.Data.DataColumn
        Dim dcE_P_AmmLoc As System.Data.DataColumn
        Dim dcP_Redd_Ali2NoIsc As System.Data.DataColumn
        Dim dcE_ContrMat As System.Data.DataColumn
        ''' <summary>
        ''' First of the filler fields, all Decimal. The run is broken by dcP_TrattPens2 and uses
        ''' the bare name dcFiller for one slot, so the numbering is not continuous.
        ''' </summary>
        Dim dcFiller01 As System.Data.DataColumn
        Dim dcFiller02 As System.Data.DataColumn
        Dim dcFiller03 As System.Data.DataColumn
        Dim dcFiller04 As System.Data.DataColumn
        Dim dcFiller05 As System.Data.DataColumn
        Dim dcFiller06 As System.Data.DataColumn
        Dim dcFiller07 As System.Data.DataColumn
        Dim dcFiller08 As System.Data.DataColumn
        Dim dcFiller09 As System.Data.DataColumn
        Dim dcFiller10 As System.Data.DataColumn
        Dim dcFiller11 As System.Data.DataColumn
        Dim dcFiller12 As System.Data.DataColumn
        Dim dcFiller13 As System.Data.DataColumn
        Dim dcFiller14 As System.Data.DataColumn
        Dim dcFiller15 As System.Data.DataColumn
        Dim dcFiller16 As System.Data.DataColumn
        Dim dcFiller17 As System.Data.DataColumn
        Dim dcFiller18 As System.Data.DataColumn
        ''' <summary>
        ''' A named Decimal column placed inside the filler run, between dcFiller18 and dcFiller19.
        ''' </summary>
        Dim dcP_TrattPens2 As System.Data.DataColumn
        Dim dcFiller19 As System.Data.DataColumn
        ''' <summary>
        ''' Field for the column named "Filler" with no number, sitting between dcFiller19 and
        ''' dcFiller21.
        ''' </summary>
        Dim dcFiller As System.Data.DataColumn
        Dim dcFiller21 As System.Data.DataColumn
        Dim dcFiller22 As System.Data.DataColumn
        Dim dcFiller23 As System.Data.DataColumn
        Dim dcFiller24 As System.Data.DataColumn
        Dim dcFiller25 As System.Data.DataColumn
        Dim dcFiller26 As System.Data.DataColumn
        ''' <summary>
        ''' Two Decimal columns follow the filler run and come just before the identity column.
        ''' </summary>
        Dim dcP_MagistratiOld As System.Data.DataColumn
        Dim dcP_MagistratiNew As System.Data.DataColumn
        ''' <summary>
        ''' Int32 auto-increment column field, bound to the last column InitClass adds.
        ''' </summary>
        Dim dcSys_Identity As System.Data.DataColumn
        ''' <summary>
        ''' Friend, so only code in this assembly creates the table directly; the data set's
        ''' InitClass does so.
        ''' </summary>
        Friend Sub New()
            ' The name passed here must stay "740_222", the name the data set's InitVars and its
            ' deserialization constructor look up; with any other name InitVars would leave
            ' dt740_222 Nothing.
            MyBase.New("740_222")
            ' InitClass runs before the save settings are assigned, so the columns exist as soon
            ' as the table is created.
            InitClass()
            '----------------------------------------
            NomeDatabase = "TELROTRO-2025"
            '---
            YearForDbUnico = "2025"
            '---
            Schema = ""
            '---
            OrdineAggiornamento = 0
            '----
            ProgramNs = "daltadex"
            '----------------------------------------
        End Sub
        ''' <summary>
        ''' Used only by the deserialization path. It copies just the table name and builds no
        ''' columns, key or MaxLength; these all come from the merged schema, followed by InitVars.
        ''' The save settings below must match those in the parameterless constructor, because
        ''' either constructor can produce the table that gets saved.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The caller found the source table by the name "740_222", so the new typed table
            ' takes that same name, and the Merge that follows matches the two tables by it.
            MyBase.New(table.TableName)
            '----------------------------------------
            NomeDatabase = "TELROTRO-2025"
            '---
            YearForDbUnico = "2025"
            ' Keep these two values identical to the parameterless constructor. They are set here
            ' rather than in InitClass, so both constructors must repeat them.
            Schema = ""
            OrdineAggiornamento = 0
            '----
            ProgramNs = "daltadex"
            '----------------------------------------
        End Sub
        ''' <summary>
        ''' Binds each field to the column of the same name. A column missing from the table leaves
        ''' its field Nothing, and the row properties for that column then fail.
        ''' </summary>
        Friend Sub InitVars()
            ' The Columns indexer by name returns Nothing for a missing name instead of throwing,
            ' so an incomplete schema never stops InitVars itself; each lookup is independent of
            ' the others.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            ' Rebinding this field does not recreate the primary key. FindByKey works only if the
            ' table already has a key constraint on the column bound here.
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcNPrec_C_Var = MyBase.Columns("NPrec_C_Var")
            dcNPrec_C_Ali1 = MyBase.Columns("NPrec_C_Ali1")
            dcNPrec_C_Coa1 = MyBase.Columns("NPrec_C_Coa1")
            dcNPrec_C_Ali2 = MyBase.Columns("NPrec_C_Ali2")
            dcNPrec_C_Coa2 = MyBase.Columns("NPrec_C_Coa2")
            dcE_NPrec_C_Ini1 = MyBase.Columns("E_NPrec_C_Ini1")
            dcE_NPrec_C_Fin1 = MyBase.Columns("E_NPrec_C_Fin1")
            dcE_NPrec_C_Ini2 = MyBase.Columns("E_NPrec_C_Ini2")
            dcE_NPrec_C_Fin2 = MyBase.Columns("E_NPrec_C_Fin2")
            dcE_NPrec_C_FinN = MyBase.Columns("E_NPrec_C_FinN")
            dcNPrec_A_Var = MyBase.Columns("NPrec_A_Var")
            dcNPrec_A_Ali1 = MyBase.Columns("NPrec_A_Ali1")
            dcNPrec_A_Coa1 = MyBase.Columns("NPrec_A_Coa1")
            dcNPrec_A_Ali2 = MyBase.Columns("NPrec_A_Ali2")
            dcNPrec_A_Coa2 = MyBase.Columns("NPrec_A_Coa2")
            dcE_NPrec_A_Ini1 = MyBase.Columns("E_NPrec_A_Ini1")
            dcE_NPrec_A_Fin1 = MyBase.Columns("E_NPrec_A_Fin1")
            dcE_NPrec_A_Ini2 = MyBase.Columns("E_NPrec_A_Ini2")
            dcE_NPrec_A_Fin2 = MyBase.Columns("E_NPrec_A_Fin2")
            dcE_NPrec_C_Tit = MyBase.Columns("E_NPrec_C_Tit")
            dcE_NPrec_C_Col = MyBase.Columns("E_NPrec_C_Col")
            dcE_NPrec_A_Tit = MyBase.Columns("E_NPrec_A_Tit")
            dcE_NPrec_A_Col = MyBase.Columns("E_NPrec_A_Col")
            ' Last lookup of the NPrec block. The order of these lookups follows InitClass but has
            ' no effect, since each one binds by name alone.
            dcE_NPrec_ConMen = MyBase.Columns("E_NPrec_ConMen")
            dcNCorr_C_Ali1 = MyBase.Columns("NCorr_C_Ali1")
            dcNCorr_C_Coa1 = MyBase.Columns("NCorr_C_Coa1")
            dcE_NCorr_C_Ini1 = MyBase.Columns("E_NCorr_C_Ini1")
            dcE_NCorr_C_Fin1 = MyBase.Columns("E_NCorr_C_Fin1")
            dcNCorr_C_Ali2 = MyBase.Columns("NCorr_C_Ali2")
            dcNCorr_C_Coa2 = MyBase.Columns("NCorr_C_Coa2")
            dcE_NCorr_C_Ini2 = MyBase.Columns("E_NCorr_C_Ini2")
            dcE_NCorr_C_Fin2 = MyBase.Columns("E_NCorr_C_Fin2")
            dcE_NCorr_C_FinN = MyBase.Columns("E_NCorr_C_FinN")
            dcNCorr_A_Ali1 = MyBase.Columns("NCorr_A_Ali1")
            dcNCorr_A_Coa1 = MyBase.Columns("NCorr_A_Coa1")
            dcE_NCorr_A_Ini1 = MyBase.Columns("E_NCorr_A_Ini1")
            dcE_NCorr_A_Fin1 = MyBase.Columns("E_NCorr_A_Fin1")
            dcNCorr_A_Ali2 = MyBase.Columns("NCorr_A_Ali2")
            dcNCorr_A_Coa2 = MyBase.Columns("NCorr_A_Coa2")
            dcE_NCorr_A_Ini2 = MyBase.Columns("E_NCorr_A_Ini2")
            dcE_NCorr_A_Fin2 = MyBase.Columns("E_NCorr_A_Fin2")
            dcE_NCorr_C_Tit = MyBase.Columns("E_NCorr_C_Tit")
            dcE_NCorr_C_Col = MyBase.Columns("E_NCorr_C_Col")
            dcE_NCorr_A_Tit = MyBase.Columns("E_NCorr_A_Tit")
            dcE_NCorr_A_Col = MyBase.Columns("E_NCorr_A_Col")
            ' Binds by name only. The column's data type is whatever the table holds, and nothing
            ' here checks that it is the Int16 that InitClass creates.
            dcCalAcII = MyBase.Columns("CalAcII")
            dcP_TrattPens = MyBase.Columns("P_TrattPens")
            dcP_Redd_Ali1 = MyBase.Columns("P_Redd_Ali1")
            dcP_Redd_Ali2 = MyBase.Columns("P_Redd_Ali2")
            dcP_1Acc = MyBase.Columns("P_1Acc")
            dcP_2Acc = MyBase.Columns("P_2Acc")
            dcE_P_MaxContr = MyBase.Columns("E_P_MaxContr")
            dcE_P_MaxContCorr = MyBase.Columns("E_P_MaxContCorr")
            dcE_P_AmmLoc = MyBase.Columns("E_P_AmmLoc")
            dcP_Redd_Ali2NoIsc = MyBase.Columns("P_Redd_Ali2NoIsc")
            dcE_ContrMat = MyBase.Columns("E_ContrMat")
            dcFiller01 = MyBase.Columns("Filler01")
            dcFiller02 = MyBase.Columns("Filler02")
            dcFiller03 = MyBase.Columns("Filler03")
            dcFiller04 = MyBase.Columns("Filler04")
            dcFiller05 = MyBase.Columns("Filler05")
            dcFiller06 = MyBase.Columns("Filler06")
            dcFiller07 = MyBase.Columns("Filler07")
            dcFiller08 = MyBase.Columns("Filler08")
            dcFiller09 = MyBase.Columns("Filler09")
            dcFiller10 = MyBase.Columns("Filler10")
            dcFiller11 = MyBase.Columns("Filler11")
            dcFiller12 = MyBase.Columns("Filler12")
            dcFiller13 = MyBase.Columns("Filler13")
            dcFiller14 = MyBase.Columns("Filler14")
            dcFiller15 = MyBase.Columns("Filler15")
            dcFiller16 = MyBase.Columns("Filler16")
            dcFiller17 = MyBase.Columns("Filler17")
            dcFiller18 = MyBase.Columns("Filler18")
            dcP_TrattPens2 = MyBase.Columns("P_TrattPens2")
            dcFiller19 = MyBase.Columns("Filler19")
            ' The name looked up is "Filler" without a number, matching InitClass. A loop that
            ' built names from Filler01 to Filler26 would ask for "Filler20", which this table
            ' does not define.
            dcFiller = MyBase.Columns("Filler")
            dcFiller21 = MyBase.Columns("Filler21")
            dcFiller22 = MyBase.Columns("Filler22")
            dcFiller23 = MyBase.Columns("Filler23")
            dcFiller24 = MyBase.Columns("Filler24")
            dcFiller25 = MyBase.Columns("Filler25")
            dcFiller26 = MyBase.Columns("Filler26")
            dcP_MagistratiOld = MyBase.Columns("P_MagistratiOld")
            dcP_MagistratiNew = MyBase.Columns("P_MagistratiNew")
            ' Binding by name keeps whatever AllowDBNull and AutoIncrement settings the column
            ' arrived with; on the schema path those are the serialized schema's, not the ones set
            ' in InitClass.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Defines the columns in this order, which fixes their ordinals. InitVars binds by name,
        ''' so it does not depend on this order.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is built with its name, its .NET type, Nothing as expression so the
            ' value is stored rather than computed, and MappingType.Element so XML output writes
            ' it as a child element.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character at most. Longer strings are rejected by the column with an
            ' ArgumentException.
            dcFLAG.MaxLength = 1
            ' Columns.Add appends, so FLAG takes ordinal 0 and every later Add takes the next
            ' ordinal in turn.
            MyBase.Columns.Add(dcFLAG)
            ' String columns allow DBNull by default. Of the five text columns only ChiavePadre is
            ' made non-null, and that comes from the primary key at the end.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The column enforces six characters at most. Nothing here checks the content.
            dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1.
            MyBase.Columns.Add(dcDatVar)
            ' OraVar is the third String column and takes ordinal 2 when added.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The column enforces four characters at most. Nothing here checks the content.
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            ' FlagEdit takes ordinal 3 and gets the same one-character limit as FLAG.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A string of two or more characters assigned to FlagEdit raises an ArgumentException,
            ' as it does for FLAG.
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' Built as a plain String column; its key behaviour comes only from the MaxLength, the
            ' extended property and the unique constraint applied to it afterwards.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most 3 characters. Assigning a longer string raises an ArgumentException, and the
            ' row keeps its previous key.
            dcChiavePadre.MaxLength = 3
            ' This extended property is only a marker on the column. Uniqueness and non-null are
            ' enforced by the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4. The constraint at the end of InitClass refers to this
            ' same DataColumn object through dcPK.
            MyBase.Columns.Add(dcChiavePadre)
            ' Decimal columns have no default value, so a new row holds DBNull here until a value
            ' is set.
            dcNPrec_C_Var = New System.Data.DataColumn("NPrec_C_Var", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' NPrec_C_Var takes ordinal 5, the first Decimal column. Decimal columns get no
            ' MaxLength and no range here, so the column accepts any Decimal.
            MyBase.Columns.Add(dcNPrec_C_Var)
            dcNPrec_C_Ali1 = New System.Data.DataColumn("NPrec_C_Ali1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_C_Ali1)
            dcNPrec_C_Coa1 = New System.Data.DataColumn("NPrec_C_Coa1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' NPrec_C_Coa1 takes ordinal 7; the sequence Var, Ali1, Coa1, Ali2, Coa2 fills
            ' ordinals 5 to 9.
            MyBase.Columns.Add(dcNPrec_C_Coa1)
            dcNPrec_C_Ali2 = New System.Data.DataColumn("NPrec_C_Ali2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_C_Ali2)
            dcNPrec_C_Coa2 = New System.Data.DataColumn("NPrec_C_Coa2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_C_Coa2)
            ' The E_NPrec_C block starts at ordinal 10: Ini1, Fin1, Ini2, Fin2 and FinN take
            ' ordinals 10 to 14.
            dcE_NPrec_C_Ini1 = New System.Data.DataColumn("E_NPrec_C_Ini1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Ini1)
            dcE_NPrec_C_Fin1 = New System.Data.DataColumn("E_NPrec_C_Fin1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Fin1)
            dcE_NPrec_C_Ini2 = New System.Data.DataColumn("E_NPrec_C_Ini2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Ini2)
            dcE_NPrec_C_Fin2 = New System.Data.DataColumn("E_NPrec_C_Fin2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Fin2)
            dcE_NPrec_C_FinN = New System.Data.DataColumn("E_NPrec_C_FinN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_FinN)
            ' NPrec_A_Var at ordinal 15 begins a second block with the same Var, Ali1, Coa1, Ali2,
            ' Coa2 layout as the C block, covering ordinals 15 to 19.
            dcNPrec_A_Var = New System.Data.DataColumn("NPrec_A_Var", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_A_Var)
            dcNPrec_A_Ali1 = New System.Data.DataColumn("NPrec_A_Ali1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_A_Ali1)
            dcNPrec_A_Coa1 = New System.Data.DataColumn("NPrec_A_Coa1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_A_Coa1)
            dcNPrec_A_Ali2 = New System.Data.DataColumn("NPrec_A_Ali2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_A_Ali2)
            dcNPrec_A_Coa2 = New System.Data.DataColumn("NPrec_A_Coa2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNPrec_A_Coa2)
            ' E_NPrec_A_Ini1 takes ordinal 20. This A block has Ini1 to Fin2 at ordinals 20 to 23
            ' but, unlike the C block, no FinN column.
            dcE_NPrec_A_Ini1 = New System.Data.DataColumn("E_NPrec_A_Ini1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Ini1)
            dcE_NPrec_A_Fin1 = New System.Data.DataColumn("E_NPrec_A_Fin1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Fin1)
            dcE_NPrec_A_Ini2 = New System.Data.DataColumn("E_NPrec_A_Ini2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Ini2)
            dcE_NPrec_A_Fin2 = New System.Data.DataColumn("E_NPrec_A_Fin2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Fin2)
            ' E_NPrec_C_Tit takes ordinal 24; the Tit and Col columns for C and then for A take
            ' ordinals 24 to 27.
            dcE_NPrec_C_Tit = New System.Data.DataColumn("E_NPrec_C_Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Tit)
            dcE_NPrec_C_Col = New System.Data.DataColumn("E_NPrec_C_Col", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_C_Col)
            dcE_NPrec_A_Tit = New System.Data.DataColumn("E_NPrec_A_Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Tit)
            dcE_NPrec_A_Col = New System.Data.DataColumn("E_NPrec_A_Col", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_A_Col)
            ' E_NPrec_ConMen takes ordinal 28, the last column of the NPrec group.
            dcE_NPrec_ConMen = New System.Data.DataColumn("E_NPrec_ConMen", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NPrec_ConMen)
            ' NCorr_C_Ali1 at ordinal 29 opens the NCorr group, which has no _Var column and puts
            ' each Ali and Coa pair right before its Ini and Fin pair.
            dcNCorr_C_Ali1 = New System.Data.DataColumn("NCorr_C_Ali1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_C_Ali1)
            dcNCorr_C_Coa1 = New System.Data.DataColumn("NCorr_C_Coa1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_C_Coa1)
            dcE_NCorr_C_Ini1 = New System.Data.DataColumn("E_NCorr_C_Ini1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Ini1)
            dcE_NCorr_C_Fin1 = New System.Data.DataColumn("E_NCorr_C_Fin1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Fin1)
            dcNCorr_C_Ali2 = New System.Data.DataColumn("NCorr_C_Ali2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_C_Ali2)
            dcNCorr_C_Coa2 = New System.Data.DataColumn("NCorr_C_Coa2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_C_Coa2)
            dcE_NCorr_C_Ini2 = New System.Data.DataColumn("E_NCorr_C_Ini2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Ini2)
            dcE_NCorr_C_Fin2 = New System.Data.DataColumn("E_NCorr_C_Fin2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Fin2)
            ' E_NCorr_C_FinN at ordinal 37 closes the C part of the NCorr group; the A part that
            ' follows has no FinN column.
            dcE_NCorr_C_FinN = New System.Data.DataColumn("E_NCorr_C_FinN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_FinN)
            ' NCorr_A_Ali1 at ordinal 38 starts the A part, which fills ordinals 38 to 45.
            dcNCorr_A_Ali1 = New System.Data.DataColumn("NCorr_A_Ali1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_A_Ali1)
            dcNCorr_A_Coa1 = New System.Data.DataColumn("NCorr_A_Coa1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_A_Coa1)
            dcE_NCorr_A_Ini1 = New System.Data.DataColumn("E_NCorr_A_Ini1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_A_Ini1)
            dcE_NCorr_A_Fin1 = New System.Data.DataColumn("E_NCorr_A_Fin1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_A_Fin1)
            dcNCorr_A_Ali2 = New System.Data.DataColumn("NCorr_A_Ali2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_A_Ali2)
            dcNCorr_A_Coa2 = New System.Data.DataColumn("NCorr_A_Coa2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNCorr_A_Coa2)
            dcE_NCorr_A_Ini2 = New System.Data.DataColumn("E_NCorr_A_Ini2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_A_Ini2)
            dcE_NCorr_A_Fin2 = New System.Data.DataColumn("E_NCorr_A_Fin2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_A_Fin2)
            ' E_NCorr_C_Tit takes ordinal 46; the four Tit and Col columns of the NCorr group take
            ' ordinals 46 to 49.
            dcE_NCorr_C_Tit = New System.Data.DataColumn("E_NCorr_C_Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Tit)
            dcE_NCorr_C_Col = New System.Data.DataColumn("E_NCorr_C_Col", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_C_Col)
            dcE_NCorr_A_Tit = New System.Data.DataColumn("E_NCorr_A_Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_NCorr_A_Tit)
            dcE_NCorr_A_Col = New System.Data.DataColumn("E_NCorr_A_Col", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' E_NCorr_A_Col takes ordinal 49, the last of the 45 consecutive Decimal columns that
            ' began at ordinal 5.
            MyBase.Columns.Add(dcE_NCorr_A_Col)
            ' The Int16 column itself accepts any Int16. The 0-or-1 rule exists only in the
            ' CalAcII property setter, so writes through the row's Item indexer or through a Merge
            ' bypass it.
            dcCalAcII = New System.Data.DataColumn("CalAcII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalAcII takes ordinal 50 and is the only Int16 column in the table.
            MyBase.Columns.Add(dcCalAcII)
            ' P_TrattPens at ordinal 51 resumes the Decimal columns.
            dcP_TrattPens = New System.Data.DataColumn("P_TrattPens", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_TrattPens)
            dcP_Redd_Ali1 = New System.Data.DataColumn("P_Redd_Ali1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_Redd_Ali1)
            dcP_Redd_Ali2 = New System.Data.DataColumn("P_Redd_Ali2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_Redd_Ali2)
            dcP_1Acc = New System.Data.DataColumn("P_1Acc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_1Acc)
            dcP_2Acc = New System.Data.DataColumn("P_2Acc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' P_2Acc takes ordinal 55, right after P_1Acc at 54; the two are separate columns.
            MyBase.Columns.Add(dcP_2Acc)
            dcE_P_MaxContr = New System.Data.DataColumn("E_P_MaxContr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_P_MaxContr)
            dcE_P_MaxContCorr = New System.Data.DataColumn("E_P_MaxContCorr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_P_MaxContCorr)
            dcE_P_AmmLoc = New System.Data.DataColumn("E_P_AmmLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_P_AmmLoc)
            dcP_Redd_Ali2NoIsc = New System.Data.DataColumn("P_Redd_Ali2NoIsc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_Redd_Ali2NoIsc)
            dcE_ContrMat = New System.Data.DataColumn("E_ContrMat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' E_ContrMat takes ordinal 60, the last named Decimal column before the filler run.
            MyBase.Columns.Add(dcE_ContrMat)
            ' Filler01 takes ordinal 61; Filler01 to Filler18 fill ordinals 61 to 78 with no gap.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)
            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)
            dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller03)
            dcFiller04 = New System.Data.DataColumn("Filler04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller04)
            dcFiller05 = New System.Data.DataColumn("Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller05)
            dcFiller06 = New System.Data.DataColumn("Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller06)
            dcFiller07 = New System.Data.DataColumn("Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller07)
            dcFiller08 = New System.Data.DataColumn("Filler08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller08)
            dcFiller09 = New System.Data.DataColumn("Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller09)
            dcFiller10 = New System.Data.DataColumn("Filler10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller10)
            dcFiller11 = New System.Data.DataColumn("Filler11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller11)
            dcFiller12 = New System.Data.DataColumn("Filler12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller12)
            dcFiller13 = New System.Data.DataColumn("Filler13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller13)
            dcFiller14 = New System.Data.DataColumn("Filler14", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller14)
            dcFiller15 = New System.Data.DataColumn("Filler15", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller15)
            dcFiller16 = New System.Data.DataColumn("Filler16", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller16)
            dcFiller17 = New System.Data.DataColumn("Filler17", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller17)
            dcFiller18 = New System.Data.DataColumn("Filler18", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller18)
            ' P_TrattPens2 takes ordinal 79, placed inside the filler run between Filler18 and
            ' Filler19 rather than next to P_TrattPens at ordinal 51.
            dcP_TrattPens2 = New System.Data.DataColumn("P_TrattPens2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_TrattPens2)
            dcFiller19 = New System.Data.DataColumn("Filler19", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller19)
            ' The column at ordinal 81 is named "Filler" with no number, and the row's Filler
            ' property and InitVars use this exact name.
            dcFiller = New System.Data.DataColumn("Filler", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller)
            ' Filler21 takes ordinal 82; the numbered fillers continue up to Filler26 at ordinal
            ' 87.
            dcFiller21 = New System.Data.DataColumn("Filler21", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller21)
            dcFiller22 = New System.Data.DataColumn("Filler22", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller22)
            dcFiller23 = New System.Data.DataColumn("Filler23", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller23)
            dcFiller24 = New System.Data.DataColumn("Filler24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller24)
            dcFiller25 = New System.Data.DataColumn("Filler25", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller25)
            dcFiller26 = New System.Data.DataColumn("Filler26", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller26)
            ' P_MagistratiOld at ordinal 88 and P_MagistratiNew at ordinal 89 are the last Decimal
            ' columns.
            dcP_MagistratiOld = New System.Data.DataColumn("P_MagistratiOld", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_MagistratiOld)
            dcP_MagistratiNew = New System.Data.DataColumn("P_MagistratiNew", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP_MagistratiNew)
            ' Sys_Identity is numbered by this table instance and never null. Each new row takes
            ' the next value, 1, 2, 3 and so on, counted in this table only. Only ChiavePadre
            ' carries a uniqueness constraint, so nothing here rejects a repeated Sys_Identity.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With DBNull rejected, storing DBNull into Sys_Identity by any route raises an error.
            ' AutoIncrement gives each new row a value, so this rule only matters for an explicit
            ' DBNull write.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement hands out the value when NewRow creates the row, so a detached row
            ' from New_740_222Row already holds its number before it is added.
            dcSys_Identity.AutoIncrement = True
            ' A seed of 1 makes numbering start at 1 rather than at the default of 0.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes ordinal 90, the last of the 91 columns.
            MyBase.Columns.Add(dcSys_Identity)
            ' Dim dcPK(0) declares a one-element array, index 0 only, because the key has a single
            ' column.
            Dim dcPK(0) As System.Data.DataColumn
            dcPK(0) = dcChiavePadre
            ' Makes ChiavePadre the primary key (third argument True). This forces the column to
            ' reject nulls, and with EnforceConstraints True, adding a second row with the same
            ' ChiavePadre raises a ConstraintException. FindByKey depends on this key existing.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_222", dcPK, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field, not a fresh lookup. It reflects the last
        ''' InitClass or InitVars run and returns Nothing for any column InitVars could not find.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The row's ChiavePadre property reaches the key column through this accessor on every
        ''' read and every write.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' The row's NPrec_C_Var properties call this accessor on each access, so the row always
        ''' uses the table's current field for this column.
        ''' </summary>
        Public ReadOnly Property NPrec_C_VarColumn() As System.Data.DataColumn
            Get
                Return dcNPrec_C_Var
            End Get
        End Property

        Public ReadOnly Property NPrec_C_Ali1Column() As System.Data.DataColumn
            Get
                Return dcNPrec_C_Ali1
            End Get
        End Property

        Public ReadOnly Property NPrec_C_Coa1Column() As System.Data.DataColumn
            Get
                Return dcNPrec_C_Coa1
            End Get
        End Property

        Public ReadOnly Property NPrec_C_Ali2Column() As System.Data.DataColumn
            Get
                Return dcNPrec_C_Ali2
            End Get
        End Property

        Public ReadOnly Property NPrec_C_Coa2Column() As System.Data.DataColumn
            Get
                Return dcNPrec_C_Coa2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_Ini1Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Ini1
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_Fin1Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Fin1
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_Ini2Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Ini2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_Fin2Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Fin2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_FinNColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_FinN
            End Get
        End Property

        Public ReadOnly Property NPrec_A_VarColumn() As System.Data.DataColumn
            Get
                Return dcNPrec_A_Var
            End Get
        End Property

        Public ReadOnly Property NPrec_A_Ali1Column() As System.Data.DataColumn
            Get
                Return dcNPrec_A_Ali1
            End Get
        End Property

        Public ReadOnly Property NPrec_A_Coa1Column() As System.Data.DataColumn
            Get
                Return dcNPrec_A_Coa1
            End Get
        End Property

        Public ReadOnly Property NPrec_A_Ali2Column() As System.Data.DataColumn
            Get
                Return dcNPrec_A_Ali2
            End Get
        End Property

        Public ReadOnly Property NPrec_A_Coa2Column() As System.Data.DataColumn
            Get
                Return dcNPrec_A_Coa2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_Ini1Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Ini1
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_Fin1Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Fin1
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_Ini2Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Ini2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_Fin2Column() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Fin2
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_TitColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Tit
            End Get
        End Property

        Public ReadOnly Property E_NPrec_C_ColColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_C_Col
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_TitColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Tit
            End Get
        End Property

        Public ReadOnly Property E_NPrec_A_ColColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_A_Col
            End Get
        End Property

        Public ReadOnly Property E_NPrec_ConMenColumn() As System.Data.DataColumn
            Get
                Return dcE_NPrec_ConMen
            End Get
        End Property

        Public ReadOnly Property NCorr_C_Ali1Column() As System.Data.DataColumn
            Get
                Return dcNCorr_C_Ali1
            End Get
        End Property

        Public ReadOnly Property NCorr_C_Coa1Column() As System.Data.DataColumn
            Get
                Return dcNCorr_C_Coa1
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_Ini1Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Ini1
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_Fin1Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Fin1
            End Get
        End Property

        Public ReadOnly Property NCorr_C_Ali2Column() As System.Data.DataColumn
            Get
                Return dcNCorr_C_Ali2
            End Get
        End Property

        Public ReadOnly Property NCorr_C_Coa2Column() As System.Data.DataColumn
            Get
                Return dcNCorr_C_Coa2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_Ini2Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Ini2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_Fin2Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Fin2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_FinNColumn() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_FinN
            End Get
        End Property

        Public ReadOnly Property NCorr_A_Ali1Column() As System.Data.DataColumn
            Get
                Return dcNCorr_A_Ali1
            End Get
        End Property

        Public ReadOnly Property NCorr_A_Coa1Column() As System.Data.DataColumn
            Get
                Return dcNCorr_A_Coa1
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_Ini1Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Ini1
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_Fin1Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Fin1
            End Get
        End Property

        Public ReadOnly Property NCorr_A_Ali2Column() As System.Data.DataColumn
            Get
                Return dcNCorr_A_Ali2
            End Get
        End Property

        Public ReadOnly Property NCorr_A_Coa2Column() As System.Data.DataColumn
            Get
                Return dcNCorr_A_Coa2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_Ini2Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Ini2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_Fin2Column() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Fin2
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_TitColumn() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Tit
            End Get
        End Property

        Public ReadOnly Property E_NCorr_C_ColColumn() As System.Data.DataColumn
            Get
                Return dcE_NCorr_C_Col
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_TitColumn() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Tit
            End Get
        End Property

        Public ReadOnly Property E_NCorr_A_ColColumn() As System.Data.DataColumn
            Get
                Return dcE_NCorr_A_Col
            End Get
        End Property

        ''' <summary>
        ''' Writing through this column object with a row's Item indexer stores the value without
        ''' the 0-or-1 test and without the message box of the CalAcII setter.
        ''' </summary>
        Public ReadOnly Property CalAcIIColumn() As System.Data.DataColumn
            Get
                Return dcCalAcII
            End Get
        End Property

        Public ReadOnly Property P_TrattPensColumn() As System.Data.DataColumn
            Get
                Return dcP_TrattPens
            End Get
        End Property

        Public ReadOnly Property P_Redd_Ali1Column() As System.Data.DataColumn
            Get
                Return dcP_Redd_Ali1
            End Get
        End Property

        Public ReadOnly Property P_Redd_Ali2Column() As System.Data.DataColumn
            Get
                Return dcP_Redd_Ali2
            End Get
        End Property

        Public ReadOnly Property P_1AccColumn() As System.Data.DataColumn
            Get
                Return dcP_1Acc
            End Get
        End Property

        Public ReadOnly Property P_2AccColumn() As System.Data.DataColumn
            Get
                Return dcP_2Acc
            End Get
        End Property

        Public ReadOnly Property E_P_MaxContrColumn() As System.Data.DataColumn
            Get
                Return dcE_P_MaxContr
            End Get
        End Property

        Public ReadOnly Property E_P_MaxContCorrColumn() As System.Data.DataColumn
            Get
                Return dcE_P_MaxContCorr
            End Get
        End Property

        Public ReadOnly Property E_P_AmmLocColumn() As System.Data.DataColumn
            Get
                Return dcE_P_AmmLoc
            End Get
        End Property

        Public ReadOnly Property P_Redd_Ali2NoIscColumn() As System.Data.DataColumn
            Get
                Return dcP_Redd_Ali2NoIsc
            End Get
        End Property

        Public ReadOnly Property E_ContrMatColumn() As System.Data.DataColumn
            Get
                Return dcE_ContrMat
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As System.Data.DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As System.Data.DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As System.Data.DataColumn
            Get
                Return dcFiller03
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As System.Data.DataColumn
            Get
                Return dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As System.Data.DataColumn
            Get
                Return dcFiller05
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As System.Data.DataColumn
            Get
                Return dcFiller06
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As System.Data.DataColumn
            Get
                Return dcFiller07
            End Get
        End Property

        Public ReadOnly Property Filler08Column() As System.Data.DataColumn
            Get
                Return dcFiller08
            End Get
        End Property

        Public ReadOnly Property Filler09Column() As System.Data.DataColumn
            Get
                Return dcFiller09
            End Get
        End Property

        Public ReadOnly Property Filler10Column() As System.Data.DataColumn
            Get
                Return dcFiller10
            End Get
        End Property

        Public ReadOnly Property Filler11Column() As System.Data.DataColumn
            Get
                Return dcFiller11
            End Get
        End Property

        Public ReadOnly Property Filler12Column() As System.Data.DataColumn
            Get
                Return dcFiller12
            End Get
        End Property

        Public ReadOnly Property Filler13Column() As System.Data.DataColumn
            Get
                Return dcFiller13
            End Get
        End Property

        Public ReadOnly Property Filler14Column() As System.Data.DataColumn
            Get
                Return dcFiller14
            End Get
        End Property

        Public ReadOnly Property Filler15Column() As System.Data.DataColumn
            Get
                Return dcFiller15
            End Get
        End Property

        Public ReadOnly Property Filler16Column() As System.Data.DataColumn
            Get
                Return dcFiller16
            End Get
        End Property

        Public ReadOnly Property Filler17Column() As System.Data.DataColumn
            Get
                Return dcFiller17
            End Get
        End Property

        Public ReadOnly Property Filler18Column() As System.Data.DataColumn
            Get
                Return dcFiller18
            End Get
        End Property

        ''' <summary>
        ''' Returns the field for the column at ordinal 79, which sits among the fillers.
        ''' </summary>
        Public ReadOnly Property P_TrattPens2Column() As System.Data.DataColumn
            Get
                Return dcP_TrattPens2
            End Get
        End Property

        Public ReadOnly Property Filler19Column() As System.Data.DataColumn
            Get
                Return dcFiller19
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the column named "Filler"; no Filler20Column exists in this table.
        ''' </summary>
        Public ReadOnly Property FillerColumn() As System.Data.DataColumn
            Get
                Return dcFiller
            End Get
        End Property

        Public ReadOnly Property Filler21Column() As System.Data.DataColumn
            Get
                Return dcFiller21
            End Get
        End Property

        Public ReadOnly Property Filler22Column() As System.Data.DataColumn
            Get
                Return dcFiller22
            End Get
        End Property

        Public ReadOnly Property Filler23Column() As System.Data.DataColumn
            Get
                Return dcFiller23
            End Get
        End Property

        Public ReadOnly Property Filler24Column() As System.Data.DataColumn
            Get
                Return dcFiller24
            End Get
        End Property

        Public ReadOnly Property Filler25Column() As System.Data.DataColumn
            Get
                Return dcFiller25
            End Get
        End Property

        Public ReadOnly Property Filler26Column() As System.Data.DataColumn
            Get
                Return dcFiller26
            End Get
        End Property

        Public ReadOnly Property P_MagistratiOldColumn() As System.Data.DataColumn
            Get
                Return dcP_MagistratiOld
            End Get
        End Property

        Public ReadOnly Property P_MagistratiNewColumn() As System.Data.DataColumn
            Get
                Return dcP_MagistratiNew
            End Get
        End Property

        ''' <summary>
        ''' Returns the auto-increment column; after InitVars on the schema path, its settings are
        ''' those of the serialized schema.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        ''' <summary>
        ''' Rows.Count includes rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' With no rows Count is 0, and Item then rejects every index.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default makes this the table's indexer, so table(0) means the same as table.Item(0).
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_222Row
            Get
                ' Index must be between 0 and Count minus 1, or the Rows collection throws. A row
                ' marked Deleted is returned like any other, but reading its fields throws.
                Return CType(MyBase.Rows(index), _740_222Row)
            End Get
        End Property

        ''' <summary>
        ''' Override so a cloned table's column properties point at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' DataTable.Clone copies columns and constraints but no rows; the CType expects the
            ' base to build the copy as a _740_222DataTable.
            Dim cln As _740_222DataTable = CType(MyBase.Clone, _740_222DataTable)
            ' Rebinds every column field to the columns of the cloned table. Without this, the
            ' clone's accessors would keep field values that do not belong to its own Columns.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is created detached and joins the table only through Add_740_222Row. ChiavePadre
        ''' must be set before adding, because the key column rejects null and duplicates.
        ''' </summary>
        Public Function New_740_222Row() As _740_222Row
            ' NewRow builds the row through NewRowFromBuilder below, which makes this CType hold
            ' for every row this table creates.
            Return CType(MyBase.NewRow, _740_222Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
        ''' Deleted row remains for change tracking to report.
        ''' </summary>
        Public Sub Remove_740_222Row(ByVal row As _740_222Row)
            ' A row that does not belong to this table makes Rows.Remove fail. Once removed, the
            ' row is no longer returned by FindByKey, Item or the enumerator.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Raises a ConstraintException for a duplicate ChiavePadre, and an error for a null key.
        ''' It also fails if the row already belongs to a table. The row must come from
        ''' New_740_222Row on this table.
        ''' </summary>
        Public Sub Add_740_222Row(ByVal row As _740_222Row)
            ' If the constraint check fails, the row is not added and the table is unchanged.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields every row, Deleted ones included, as Object, so callers cast each one to
        ''' _740_222Row. Adding or removing rows while enumerating throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator is the Rows collection's own, so it walks the live rows rather than a
            ' copy taken at the call.
            Return MyBase.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Every row this table creates is a _740_222Row. The casts in Item, FindByKey and
        ''' New_740_222Row depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder ties the new row to this table, which the row constructor relies on when
            ' it reads Me.Table.
            Return New _740_222Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder builds, so that the base class creates
        ''' rows of that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_222Row)
        End Function

        ''' <summary>
        ''' Looks up the single row whose ChiavePadre equals the given value.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_222Row
            ' Returns Nothing when no row has the key. Rows.Find needs a primary key. On the
            ' deserialization path that key exists only if the serialized schema carried it;
            ' otherwise Find throws a MissingPrimaryKeyException. The comparison follows the set's
            ' CaseSensitive setting, which is False unless changed, so "abc" also finds "ABC".
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre}), _740_222Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for "740_222". Every column gets a read-write property, and each decimal column
    ''' also gets a read-only overload taking bolNegative.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_222Row
        Inherits DataRowBase
#Region " Proprieta Colonne DataSet"
        ''' <summary>
        ''' Cached owning table. Each property fetches its column from this table's accessors on
        ''' every call, so a column rebinding done by the table's InitVars is seen by existing rows
        ''' too.
        ''' </summary>
        Dim dt740_222 As _740_222DataTable
        ''' <summary>
        ''' Caches the owning typed table once. Rows are created only through their table's
        ''' NewRowFromBuilder, so Me.Table is already set here.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Only the table's NewRowFromBuilder supplies the builder, as this constructor is
            ' Friend; after MyBase.New the row belongs to its table and Me.Table is valid.
            MyBase.New(rb)
            'Begin DALTADEX.23
            dt740_222 = CType(Me.Table, _740_222DataTable)
            'End DALTADEX.23
        End Sub


        ''' <summary>
        ''' Text accessor for the one-character FLAG column at ordinal 0. The property applies no
        ''' length check itself; the column's MaxLength rejects longer strings at the write-back in
        ''' the setter.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column is taken from the table on each call rather than cached in the row.
                Dim dc As System.Data.DataColumn = dt740_222.FLAGColumn
                ' A detached row from New_740_222Row can be read here before it is added; a row
                ' marked Deleted cannot.
                Dim obj As Object = MyBase.Item(dc)
                ' The column name passed alongside comes from the same column object as dc, so
                ' both arguments describe one column.
                Dim ris As String = GetFieldString(obj, dt740_222.FLAGColumn.ColumnName)
                ' Every getter writes obj back into the column only when it differs from the cell,
                ' so a plain read is not a column write and raises no column-change events.
                ' The value stored is obj as it stands after GetFieldString returns.
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As String)
                ' The setter looks the column up afresh, as the getter does, so a column rebinding
                ' between calls is followed.
                Dim dc As System.Data.DataColumn = dt740_222.FLAGColumn
                ' Setters read the current value first and pass it to SetField together with the
                ' new Value. What ends up in the column is obj as SetField leaves it, not
                ' necessarily Value itself.
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.FLAGColumn.ColumnName)
                ' Length, null and key checks run at this assignment, after SetField has already
                ' produced obj; if the assignment throws, the cell keeps its earlier value.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Six-character text column at ordinal 1. Getter and setter follow the same read, helper
        ''' and write-back steps as FLAG; the length limit applies at the write-back.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_222.DatVarColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As String = GetFieldString(obj, dt740_222.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_222.DatVarColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.DatVarColumn.ColumnName)
                ' If obj holds more than six characters at this point, the column rejects the
                ' write with an ArgumentException.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Four-character text column at ordinal 2, handled in the same steps as DatVar.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_222.OraVarColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As String = GetFieldString(obj, dt740_222.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_222.OraVarColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.OraVarColumn.ColumnName)
                ' If obj holds more than four characters at this point, the column rejects the
                ' write.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' One-character text column at ordinal 3, handled like FLAG.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_222.FlagEditColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As String = GetFieldString(obj, dt740_222.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_222.FlagEditColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.FlagEditColumn.ColumnName)
                ' The same one-character limit as FLAG is checked at this assignment.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Key accessor for ordinal 4. Reads work like the other text columns; writes are checked
        ''' against the primary key as well as the three-character limit.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_222.ChiavePadreColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As String = GetFieldString(obj, dt740_222.ChiavePadreColumn.ColumnName)
                ' On this column even the getter's write-back would be checked by the unique key,
                ' but it happens only when GetFieldString changed obj.
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_222.ChiavePadreColumn
                Dim obj As Object = MyBase.Item(dc)
                ' If SetField leaves obj as DBNull, the write-back below fails, since the primary
                ' key column rejects nulls.
                SetField(obj, Value, dt740_222.ChiavePadreColumn.ColumnName)
                ' Changing the key of a row already in the table is checked against the unique
                ' key. A duplicate raises a ConstraintException, and the row keeps its old key.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Read-write accessor for the Decimal column at ordinal 5. Its getter always passes False
        ''' to GetFieldDec; the overload after it passes the caller's flag instead.
        ''' </summary>
        Public Property NPrec_C_Var() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                ' A new row holds DBNull in this column, so what the caller sees then is whatever
                ' Decimal GetFieldDec produces for DBNull.
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_VarColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                ' Value is already a Decimal, the column's own type, so the write-back below needs
                ' no conversion by the column.
                SetField(obj, Value, dt740_222.NPrec_C_VarColumn.ColumnName)
                ' Unlike the getter, the setter writes the cell unconditionally, even when obj
                ' still equals the old value.
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Chosen only when an argument is given, for example row.NPrec_C_Var(True); with no
        ''' argument Visual Basic picks the read-write property above.
        ''' </summary>
        Public ReadOnly Property NPrec_C_Var(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                ' Same read as the plain NPrec_C_Var property, but the caller chooses the
                ' bolNegative flag passed to GetFieldDec. The plain property always passes False.
                ' The read-only overloads of every other decimal column follow this same pattern.
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_VarColumn.ColumnName, bolNegative)
                ' Even this ReadOnly overload can write to the row, through the same conditional
                ' write-back as the plain getter.
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 6, with the same getter, setter and flag overload steps as
        ''' NPrec_C_Var.
        ''' </summary>
        Public Property NPrec_C_Ali1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Ali1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_C_Ali1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag goes to GetFieldDec for this column; row.NPrec_C_Ali1(False) returns
        ''' the same value as row.NPrec_C_Ali1.
        ''' </summary>
        Public ReadOnly Property NPrec_C_Ali1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Ali1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 7, paired with NPrec_C_Ali1 in the C block.
        ''' </summary>
        Public Property NPrec_C_Coa1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Coa1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_C_Coa1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag straight to GetFieldDec; the property adds no logic of its own
        ''' around it.
        ''' </summary>
        Public ReadOnly Property NPrec_C_Coa1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Coa1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 8, the second Ali column of the C block.
        ''' </summary>
        Public Property NPrec_C_Ali2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Ali2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_C_Ali2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_C_Ali2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Ali2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 9, last of the five-column NPrec C block that starts with
        ''' NPrec_C_Var.
        ''' </summary>
        Public Property NPrec_C_Coa2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Coa2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_C_Coa2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_C_Coa2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_C_Coa2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 10, first of the E_NPrec_C columns.
        ''' </summary>
        Public Property E_NPrec_C_Ini1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Ini1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_Ini1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Reading with True or False touches the cell the same way; only the flag handed to
        ''' GetFieldDec differs.
        ''' </summary>
        Public ReadOnly Property E_NPrec_C_Ini1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Ini1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 11, paired with E_NPrec_C_Ini1.
        ''' </summary>
        Public Property E_NPrec_C_Fin1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Fin1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_Fin1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_Fin1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Fin1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 12, the second Ini column of the C block.
        ''' </summary>
        Public Property E_NPrec_C_Ini2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Ini2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_Ini2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_Ini2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Ini2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 13, paired with E_NPrec_C_Ini2.
        ''' </summary>
        Public Property E_NPrec_C_Fin2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Fin2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_Fin2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_Fin2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_Fin2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 14. The A block has no FinN column, so no E_NPrec_A_FinN
        ''' property exists to match this one.
        ''' </summary>
        Public Property E_NPrec_C_FinN() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_FinNColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_FinNColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_FinN(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_FinNColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 15, first of the A block, which mirrors the C block's Var,
        ''' Ali1, Coa1, Ali2, Coa2 layout.
        ''' </summary>
        Public Property NPrec_A_Var() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_VarColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_A_VarColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' row.NPrec_A_Var(False) gives the same result as row.NPrec_A_Var; only True changes the
        ''' flag that GetFieldDec receives.
        ''' </summary>
        Public ReadOnly Property NPrec_A_Var(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_VarColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_VarColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 16.
        ''' </summary>
        Public Property NPrec_A_Ali1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Ali1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_A_Ali1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_A_Ali1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Ali1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 17.
        ''' </summary>
        Public Property NPrec_A_Coa1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Coa1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_A_Coa1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_A_Coa1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Coa1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 18.
        ''' </summary>
        Public Property NPrec_A_Ali2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Ali2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_A_Ali2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_A_Ali2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Ali2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 19, last of the NPrec A block of five.
        ''' </summary>
        Public Property NPrec_A_Coa2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Coa2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NPrec_A_Coa2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NPrec_A_Coa2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NPrec_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NPrec_A_Coa2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 20, first of the E_NPrec_A columns.
        ''' </summary>
        Public Property E_NPrec_A_Ini1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Ini1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_Ini1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Ini1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Ini1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 21.
        ''' </summary>
        Public Property E_NPrec_A_Fin1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Fin1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_Fin1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Fin1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Fin1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 22.
        ''' </summary>
        Public Property E_NPrec_A_Ini2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Ini2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_Ini2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Ini2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Ini2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 23, last of the E_NPrec_A Ini and Fin columns.
        ''' </summary>
        Public Property E_NPrec_A_Fin2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Fin2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_Fin2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Fin2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_Fin2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 24, the first of the four NPrec Tit and Col columns.
        ''' </summary>
        Public Property E_NPrec_C_Tit() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_TitColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_TitColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_Tit(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_TitColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 25.
        ''' </summary>
        Public Property E_NPrec_C_Col() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_ColColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_C_ColColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_C_Col(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_C_ColColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 26, the A counterpart of E_NPrec_C_Tit.
        ''' </summary>
        Public Property E_NPrec_A_Tit() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_TitColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_TitColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Tit(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_TitColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 27.
        ''' </summary>
        Public Property E_NPrec_A_Col() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_ColColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_A_ColColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_A_Col(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_A_ColColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 28, the last of the NPrec group; it has no C or A counterpart.
        ''' </summary>
        Public Property E_NPrec_ConMen() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_ConMenColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_ConMenColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_ConMenColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NPrec_ConMenColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NPrec_ConMen(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NPrec_ConMenColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NPrec_ConMenColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 29, first of the NCorr group, which has no _Var column and so
        ''' no NCorr_C_Var property.
        ''' </summary>
        Public Property NCorr_C_Ali1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Ali1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_C_Ali1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        ''' <summary>
        ''' Like every flag overload here, it also performs the getter's conditional write-back, so
        ''' a read can still change the row.
        ''' </summary>
        Public ReadOnly Property NCorr_C_Ali1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Ali1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 30.
        ''' </summary>
        Public Property NCorr_C_Coa1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Coa1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_C_Coa1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_C_Coa1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Coa1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 31; in the NCorr group the Ini and Fin columns follow each Ali
        ''' and Coa pair directly.
        ''' </summary>
        Public Property E_NCorr_C_Ini1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Ini1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_Ini1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Ini1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Ini1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 32.
        ''' </summary>
        Public Property E_NCorr_C_Fin1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Fin1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_Fin1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Fin1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Fin1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 33, starting the second Ali and Coa pair of the NCorr C part.
        ''' </summary>
        Public Property NCorr_C_Ali2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Ali2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_C_Ali2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_C_Ali2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Ali2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 34.
        ''' </summary>
        Public Property NCorr_C_Coa2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Coa2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_C_Coa2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_C_Coa2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_C_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_C_Coa2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 35.
        ''' </summary>
        Public Property E_NCorr_C_Ini2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Ini2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_Ini2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Ini2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Ini2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 36.
        ''' </summary>
        Public Property E_NCorr_C_Fin2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Fin2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_Fin2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Fin2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_Fin2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 37, closing the C part of the NCorr group; the A part has no
        ''' FinN column.
        ''' </summary>
        Public Property E_NCorr_C_FinN() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_FinNColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_FinNColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_FinN(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_FinNColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_FinNColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 38, first of the NCorr A part.
        ''' </summary>
        Public Property NCorr_A_Ali1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Ali1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_A_Ali1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_A_Ali1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Ali1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 39.
        ''' </summary>
        Public Property NCorr_A_Coa1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Coa1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_A_Coa1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_A_Coa1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Coa1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 40.
        ''' </summary>
        Public Property E_NCorr_A_Ini1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Ini1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_Ini1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Ini1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Ini1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 41.
        ''' </summary>
        Public Property E_NCorr_A_Fin1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Fin1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_Fin1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Fin1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Fin1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 42.
        ''' </summary>
        Public Property NCorr_A_Ali2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Ali2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_A_Ali2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_A_Ali2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Ali2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 43.
        ''' </summary>
        Public Property NCorr_A_Coa2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Coa2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.NCorr_A_Coa2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property NCorr_A_Coa2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.NCorr_A_Coa2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.NCorr_A_Coa2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 44.
        ''' </summary>
        Public Property E_NCorr_A_Ini2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Ini2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_Ini2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Ini2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Ini2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Ini2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 45, last Ini or Fin column of the NCorr A part.
        ''' </summary>
        Public Property E_NCorr_A_Fin2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Fin2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_Fin2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Fin2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_Fin2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_Fin2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 46, first of the four NCorr Tit and Col columns.
        ''' </summary>
        Public Property E_NCorr_C_Tit() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_TitColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_TitColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Tit(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_TitColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 47.
        ''' </summary>
        Public Property E_NCorr_C_Col() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_ColColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_C_ColColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_C_Col(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_C_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_C_ColColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 48.
        ''' </summary>
        Public Property E_NCorr_A_Tit() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_TitColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_TitColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Tit(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_TitColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_TitColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 49, the last of the 45 consecutive Decimal columns that began
        ''' with NPrec_C_Var.
        ''' </summary>
        Public Property E_NCorr_A_Col() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_ColColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_NCorr_A_ColColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_NCorr_A_Col(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_NCorr_A_ColColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_NCorr_A_ColColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the only Int16 column, ordinal 50. It is also the only setter here that
        ''' checks its value; the getter has no check and there is no flag overload.
        ''' </summary>
        Public Property CalAcII() As System.Int16
            Get
                Dim dc As System.Data.DataColumn = dt740_222.CalAcIIColumn
                Dim obj As Object = MyBase.Item(dc)
                ' Reads the value through GetFieldShort without checking it. Values stored by
                ' other routes can be outside 0 and 1.
                Dim ris As System.Int16 = GetFieldShort(obj, dt740_222.CalAcIIColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Int16)
                ' The check is a substring test on "0|1", so only the texts "0" and "1" get
                ' through from an Int16. For example, 1 gives "1" and is stored, 2 gives "2" and
                ' is rejected, 10 gives "10" and is rejected because "10" is not inside "0|1", and
                ' -1 is rejected.
                If "0|1".Contains(Value.ToString) Then
                    ' The column is fetched only after the check passes, so a rejected value
                    ' neither reads nor writes anything in the row.
                    Dim dc As System.Data.DataColumn = dt740_222.CalAcIIColumn
                    Dim obj As Object = MyBase.Item(dc)
                    ' Reached only for 0 or 1.
                    SetField(obj, Value, dt740_222.CalAcIIColumn.ColumnName)
                    ' Writes 0 or 1 as SetField leaves it; the column itself applies no further
                    ' range check.
                    MyBase.Item(dc) = obj
                Else
                    ' A rejected value shows a modal message box naming the value and returns
                    ' without storing it or raising an error. The column keeps its previous value,
                    ' and the caller can only tell by reading it again.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalAcII della tabella 740_222", Value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 51. P_TrattPens2 at ordinal 79 is a separate column, and
        ''' writing one does not change the other.
        ''' </summary>
        Public Property P_TrattPens() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPensColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_TrattPensColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPensColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_TrattPensColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_TrattPens(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPensColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_TrattPensColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 52.
        ''' </summary>
        Public Property P_Redd_Ali1() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_Redd_Ali1Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_Redd_Ali1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali1Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 53. P_Redd_Ali2NoIsc at ordinal 59 is a different column with
        ''' its own properties.
        ''' </summary>
        Public Property P_Redd_Ali2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_Redd_Ali2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_Redd_Ali2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 54.
        ''' </summary>
        Public Property P_1Acc() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_1AccColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_1AccColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_1AccColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_1AccColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_1Acc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_1AccColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_1AccColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 55, separate from P_1Acc.
        ''' </summary>
        Public Property P_2Acc() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_2AccColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_2AccColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_2AccColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_2AccColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_2Acc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_2AccColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_2AccColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 56. E_P_MaxContCorr that follows is a different column, so
        ''' match the two by full name.
        ''' </summary>
        Public Property E_P_MaxContr() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContrColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_MaxContrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContrColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_P_MaxContrColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_P_MaxContr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContrColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_MaxContrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 57.
        ''' </summary>
        Public Property E_P_MaxContCorr() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContCorrColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_MaxContCorrColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContCorrColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_P_MaxContCorrColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_P_MaxContCorr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_MaxContCorrColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_MaxContCorrColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 58.
        ''' </summary>
        Public Property E_P_AmmLoc() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_AmmLocColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_AmmLocColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_P_AmmLocColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_P_AmmLocColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_P_AmmLoc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_P_AmmLocColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_P_AmmLocColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 59, distinct from P_Redd_Ali2.
        ''' </summary>
        Public Property P_Redd_Ali2NoIsc() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2NoIscColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali2NoIscColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2NoIscColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_Redd_Ali2NoIscColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_Redd_Ali2NoIsc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_Redd_Ali2NoIscColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_Redd_Ali2NoIscColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 60, last named Decimal column before the filler run.
        ''' </summary>
        Public Property E_ContrMat() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_ContrMatColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_ContrMatColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.E_ContrMatColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.E_ContrMatColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property E_ContrMat(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.E_ContrMatColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.E_ContrMatColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 61, first of the filler properties; each filler gets the same
        ''' read-write and flag overload pair as the named amounts.
        ''' </summary>
        Public Property Filler01() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler01Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler01Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler01Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler01Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler01Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler01Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 62.
        ''' </summary>
        Public Property Filler02() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler02Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler02Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler02Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler02Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler02Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler02Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 63.
        ''' </summary>
        Public Property Filler03() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler03Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler03Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler03Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler03Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler03Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler03Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 64.
        ''' </summary>
        Public Property Filler04() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler04Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler04Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler04Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler04Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler04Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler04Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 65.
        ''' </summary>
        Public Property Filler05() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler05Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler05Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler05Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler05Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler05Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler05Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 66.
        ''' </summary>
        Public Property Filler06() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler06Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler06Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler06Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler06Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler06Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler06Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 67.
        ''' </summary>
        Public Property Filler07() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler07Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler07Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler07Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler07Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler07Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler07Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 68.
        ''' </summary>
        Public Property Filler08() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler08Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler08Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler08Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler08Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler08(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler08Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler08Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 69.
        ''' </summary>
        Public Property Filler09() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler09Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler09Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler09Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler09Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler09(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler09Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler09Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 70.
        ''' </summary>
        Public Property Filler10() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler10Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler10Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler10Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler10Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler10(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler10Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler10Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 71.
        ''' </summary>
        Public Property Filler11() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler11Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler11Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler11Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler11Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler11(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler11Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler11Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 72.
        ''' </summary>
        Public Property Filler12() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler12Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler12Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler12Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler12Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler12(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler12Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler12Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 73.
        ''' </summary>
        Public Property Filler13() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler13Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler13Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler13Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler13Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler13(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler13Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler13Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 74.
        ''' </summary>
        Public Property Filler14() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler14Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler14Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler14Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler14Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler14(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler14Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler14Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 75.
        ''' </summary>
        Public Property Filler15() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler15Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler15Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler15Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler15Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler15(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler15Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler15Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 76.
        ''' </summary>
        Public Property Filler16() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler16Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler16Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler16Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler16Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler16(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler16Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler16Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 77.
        ''' </summary>
        Public Property Filler17() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler17Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler17Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler17Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler17Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler17(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler17Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler17Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 78, the last filler before P_TrattPens2.
        ''' </summary>
        Public Property Filler18() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler18Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler18Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler18Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler18Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler18(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler18Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler18Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 79, placed among the fillers and separate from P_TrattPens.
        ''' </summary>
        Public Property P_TrattPens2() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPens2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_TrattPens2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPens2Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_TrattPens2Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_TrattPens2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_TrattPens2Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_TrattPens2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 80.
        ''' </summary>
        Public Property Filler19() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler19Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler19Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler19Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler19Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler19(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler19Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler19Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Property for the column named "Filler" at ordinal 81, between Filler19 and Filler21;
        ''' there is no Filler20 property.
        ''' </summary>
        Public Property Filler() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.FillerColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.FillerColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.FillerColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.FillerColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.FillerColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.FillerColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 82, where the numbered fillers resume after Filler.
        ''' </summary>
        Public Property Filler21() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler21Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler21Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler21Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler21Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler21(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler21Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler21Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 83.
        ''' </summary>
        Public Property Filler22() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler22Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler22Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler22Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler22Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler22(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler22Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler22Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 84.
        ''' </summary>
        Public Property Filler23() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler23Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler23Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler23Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler23Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler23(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler23Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler23Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 85.
        ''' </summary>
        Public Property Filler24() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler24Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler24Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler24Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler24Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler24(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler24Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler24Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 86.
        ''' </summary>
        Public Property Filler25() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler25Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler25Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler25Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler25Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler25(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler25Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler25Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 87, the last filler.
        ''' </summary>
        Public Property Filler26() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler26Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler26Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.Filler26Column
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.Filler26Column.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property Filler26(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Filler26Column
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.Filler26Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 88. P_MagistratiNew is a separate column, and neither property
        ''' reads the other.
        ''' </summary>
        Public Property P_MagistratiOld() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiOldColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_MagistratiOldColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiOldColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_MagistratiOldColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_MagistratiOld(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiOldColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_MagistratiOldColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at ordinal 89, the last Decimal column in the row.
        ''' </summary>
        Public Property P_MagistratiNew() As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiNewColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_MagistratiNewColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Decimal)
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiNewColumn
                Dim obj As Object = MyBase.Item(dc)
                SetField(obj, Value, dt740_222.P_MagistratiNewColumn.ColumnName)
                MyBase.Item(dc) = obj
            End Set
        End Property

        Public ReadOnly Property P_MagistratiNew(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_222.P_MagistratiNewColumn
                Dim obj As Object = MyBase.Item(dc)
                Dim ris As System.Decimal = GetFieldDec(obj, dt740_222.P_MagistratiNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the Int32 auto-increment column at ordinal 90, read through GetFieldInt,
        ''' the only Int32 reader in this row. It has no flag overload.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim dc As System.Data.DataColumn = dt740_222.Sys_IdentityColumn
                Dim obj As Object = MyBase.Item(dc)
                ' A row from New_740_222Row already carries its auto-increment number, so this
                ' getter sees a value even before the row is added.
                Dim ris As System.Int32 = GetFieldInt(obj, dt740_222.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), obj) Then MyBase.Item(dc) = obj
                Return ris
            End Get
            Set(ByVal Value As System.Int32)
                Dim dc As System.Data.DataColumn = dt740_222.Sys_IdentityColumn
                Dim obj As Object = MyBase.Item(dc)
                ' Writes an explicit value into the auto-increment column. The value is not
                ' checked against other rows.
                SetField(obj, Value, dt740_222.Sys_IdentityColumn.ColumnName)
                ' With AllowDBNull False on this column, the write-back fails if SetField leaves
                ' obj as DBNull.
                MyBase.Item(dc) = obj
            End Set
        End Property

#End Region
    End Class
End Class

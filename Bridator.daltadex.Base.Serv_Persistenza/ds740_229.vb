Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' This is a typed data set holding the single table "740_229". It can be serialized: the layout
''' travels as an "XmlSchema" entry, and the rows are restored by the serialization constructor.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_229
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' This field can be Nothing after deserialization, when the schema had no "740_229" table.
    ''' </summary>
    Private dt740_229 As _740_229DataTable

    ''' <summary>
    ''' The parameterless path builds the layout from code alone. When InitClass returns, the set
    ''' holds one typed table with all 33 columns and the ChiavePadre key, and _740_229 refers to
    ''' it, so on this path the property is never Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' This is the deserialization constructor. The table layout must be in place before
    ''' GetSerializationData runs at the end, so that the incoming rows land in the typed table.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The parameterless base constructor is called, not one that takes info and context, so
        ' the base reads nothing from the stream here. Every step that rebuilds the layout and the
        ' data happens in this body, in the order shown.
        MyBase.New()
        ' GetValue throws if the info has no "XmlSchema" entry at all. The Else branch therefore
        ' runs only when the entry exists and holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Is binds tighter than Not in VB, so the test reads as Not (strSchema Is Nothing), the
        ' same as strSchema IsNot Nothing. The Not is not applied to the string itself.
        If (Not (strSchema) Is Nothing) Then
            ' The scratch set only carries the schema into this object. It never holds rows, and
            ' nothing keeps a reference to it once the constructor ends.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' ReadXmlSchema builds tables, columns, constraints and relations from the XML but
            ' loads no data. Malformed XML throws here, before Me.Tables has been touched, and so
            ' construction of the set fails.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named "740_229" is wrapped in the typed class. Any other table in the
            ' schema still arrives through the Merge below, as a plain DataTable.
            If (Not (ds.Tables("740_229")) Is Nothing) Then
                ' This constructor copies only the table name. It adds no columns, so the columns
                ' and constraints come from the Merge that follows.
                Me.Tables.Add(New _740_229DataTable(ds.Tables("740_229")))
            End If

            ' The name comes from the schema, so a set serialized under a different DataSetName
            ' keeps that name rather than the "ds740_229" that InitClass assigns.
            Me.DataSetName = ds.DataSetName
            ' The deserialized set takes its constraint checking from the schema, not the True
            ' that InitClass sets.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here ds carries schema and no rows. With MissingSchemaAction.Add, the Merge creates
            ' the columns and constraints in the empty typed table.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars finds columns by name, so it must run after the Merge. Before the Merge the
            ' typed table has no columns and every dc field would stay Nothing.
            InitVars()
        Else
            ' When the entry exists but holds Nothing, the layout is built from code exactly as in
            ' the public constructor. InitClass fills every dc field itself, so this branch needs
            ' no InitVars call.
            InitClass()
        End If

        ' This step loads the serialized data into the tables prepared above. It must stay last.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' This rebinds the typed fields after the table set has been rebuilt. A table named "740_229"
    ''' must be a _740_229DataTable, or the CType throws. If no such table exists, dt740_229 stays
    ''' Nothing and the _740_229 property returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' The field is overwritten on every call. If the lookup finds no table, the field becomes
        ' Nothing, so a reference left over from an earlier layout is not kept by mistake.
        Me.dt740_229 = CType(Me.Tables("740_229"), _740_229DataTable)
        If (Not (Me.dt740_229) Is Nothing) Then
            ' The table's own InitVars rebinds its 33 column fields to the columns now present in
            ' the table. Rebinding only the set-level field would leave the row properties reading
            ' through stale column objects.
            Me.dt740_229.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' EnforceConstraints is True here, so the unique constraint on ChiavePadre is checked at the
    ''' moment rows are added or keys are changed.
    ''' </summary>
    Private Sub InitClass()
        ' On the deserialization path this name may be replaced later by the one in the schema.
        ' Only sets whose constructor reaches InitClass are sure to carry it.
        Me.DataSetName = "ds740_229"
        Me.EnforceConstraints = True
        ' The field is assigned before Tables.Add, so _740_229 and the entry in Tables refer to
        ' the same object from the start.
        Me.dt740_229 = New _740_229DataTable()
        ' Adding the table makes this set its DataSet. The same instance cannot then be added to a
        ' second set while it still belongs to this one.
        Me.Tables.Add(Me.dt740_229)
    End Sub

    ''' <summary>
    ''' The Tables collection is not written out as a property. The layout is rebuilt by InitClass
    ''' or taken from the "XmlSchema" entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not written out. This set defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This compares the exact runtime type of each table, so a table of a derived type does not
    ''' match. It returns the first match. If objtype is Nothing or no table matches, it returns
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        ' dt is typed as DataTable, so the loop also visits tables that are not of a framework
        ' type, such as a plain table that a schema merge created.
        Dim dt As DataTable
        For Each dt In Tables
            ' Equals with two arguments is Object.Equals, which compares the two Type objects.
            ' Passing the type of a base class, DataTableBase for example, therefore finds
            ' nothing, even though every typed table here derives from it.
            If Equals(dt.GetType, objtype) Then
                ' With Option Strict Off, the DataTable is converted implicitly to DataTableBase
                ' at this return. A matched table whose type does not derive from DataTableBase
                ' makes this conversion throw InvalidCastException instead of returning.
                Return dt
            End If
        Next
        ' An empty Tables collection, a Nothing objtype and a type that no table has all end here.
        Return Nothing
    End Function

    ''' <summary>
    ''' This returns Nothing when the set was deserialized from a schema that lacks the "740_229"
    ''' table.
    ''' </summary>
    Public ReadOnly Property _740_229() As _740_229DataTable
        Get
            ' The property returns the cached field and does no lookup. A table added to Tables
            ' later under the name "740_229" is therefore not seen until InitVars runs again.
            Return Me.dt740_229
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies only the schema, with no rows. InitVars must run on the copy so that its
    ''' dt740_229 field refers to the table actually held in the copy's Tables collection. Without
    ''' it, the field would point at the table built by the copy's own constructor, which is not the
    ''' one in use.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone creates the copy from the runtime type of this object, so the result is a
        ' ds740_229 and the cast holds.
        Dim cln As ds740_229 = CType(MyBase.Clone, ds740_229)
        cln.InitVars()
        ' The copy carries this set's tables and constraints but no rows, so callers who need the
        ' data in the copy have to add the rows to it themselves.
        Return cln
    End Function


    ''' <summary>
    ''' This is the typed table. Column fields are filled either by InitClass, for a new table, or
    ''' by InitVars, after a schema merge or a clone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_229DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcDedFigli3Anni As System.Data.DataColumn
        Private dcDetraAltriFamCar As System.Data.DataColumn
        Private dcR1_ConDetraIni As System.Data.DataColumn
        Private dcR1_ConDetraFin As System.Data.DataColumn
        Private dcR1_ConDetra As System.Data.DataColumn
        Private dcR2_ConDetraIni As System.Data.DataColumn
        Private dcR2_ConDetraFin As System.Data.DataColumn
        Private dcR2_ConDetra As System.Data.DataColumn
        Private dcR3_ConDetraIni As System.Data.DataColumn
        Private dcR3_ConDetraFin As System.Data.DataColumn
        Private dcR3_ConDetra As System.Data.DataColumn
        Private dcR1_ConDetraLim As System.Data.DataColumn
        Private dcR1_AumConDetraIni As System.Data.DataColumn
        Private dcR1_AumConDetraFin As System.Data.DataColumn
        Private dcR1_AumConDetra As System.Data.DataColumn
        Private dcR2_AumConDetraIni As System.Data.DataColumn
        Private dcR2_AumConDetraFin As System.Data.DataColumn
        Private dcR2_AumConDetra As System.Data.DataColumn
        Private dcR3_AumConDetraIni As System.Data.DataColumn
        Private dcR3_AumConDetraFin As System.Data.DataColumn
        Private dcR3_AumConDetra As System.Data.DataColumn
        Private dcR4_AumConDetraIni As System.Data.DataColumn
        Private dcR4_AumConDetraFin As System.Data.DataColumn
        Private dcR4_AumConDetra As System.Data.DataColumn
        Private dcR5_AumConDetraIni As System.Data.DataColumn
        Private dcR5_AumConDetraFin As System.Data.DataColumn
        Private dcR5_AumConDetra As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn

        ''' <summary>
        ''' This builds the full layout through InitClass, then sets the framework properties. The
        ''' same framework values are assigned in the other constructor, so both must be changed
        ''' together.
        ''' </summary>
        Friend Sub New()
            ' This table name is the one that the set's InitVars and the deserialization
            ' constructor look up. The three occurrences of "740_229" must stay identical, or
            ' _740_229 returns Nothing after a schema round trip.
            MyBase.New("740_229")

            ' InitClass runs before the framework properties are set, so the columns and the key
            ' already exist when those properties are assigned.
            InitClass()

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"

            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' This constructor is used when the table is rebuilt from a schema. It deliberately skips
        ''' InitClass, so the table has no columns and no constraint until a Merge supplies them and
        ''' InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is read from the argument. Its columns, rows and constraints are not
            ' copied, and a Nothing argument throws NullReferenceException here.
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"

            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Each column is looked up by name. If a name is missing from the table, its dc field is
        ''' left as Nothing, and the matching row property then fails when it is read or set.
        ''' </summary>
        Friend Sub InitVars()
            ' The string indexer of DataColumnCollection returns Nothing for a name it does not
            ' hold instead of throwing. This method itself therefore never fails, even on a schema
            ' with fewer columns.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            ' Only the column is rebound here. The unique constraint lives in Constraints and this
            ' method leaves it alone, so after a Merge the key exists only if the merged schema
            ' carried it, and FindByKey depends on that.
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcDedFigli3Anni = MyBase.Columns("DedFigli3Anni")
            Me.dcDetraAltriFamCar = MyBase.Columns("DetraAltriFamCar")
            Me.dcR1_ConDetraIni = MyBase.Columns("R1_ConDetraIni")
            Me.dcR1_ConDetraFin = MyBase.Columns("R1_ConDetraFin")
            Me.dcR1_ConDetra = MyBase.Columns("R1_ConDetra")
            Me.dcR2_ConDetraIni = MyBase.Columns("R2_ConDetraIni")
            Me.dcR2_ConDetraFin = MyBase.Columns("R2_ConDetraFin")
            Me.dcR2_ConDetra = MyBase.Columns("R2_ConDetra")
            Me.dcR3_ConDetraIni = MyBase.Columns("R3_ConDetraIni")
            Me.dcR3_ConDetraFin = MyBase.Columns("R3_ConDetraFin")
            Me.dcR3_ConDetra = MyBase.Columns("R3_ConDetra")
            Me.dcR1_ConDetraLim = MyBase.Columns("R1_ConDetraLim")
            Me.dcR1_AumConDetraIni = MyBase.Columns("R1_AumConDetraIni")
            Me.dcR1_AumConDetraFin = MyBase.Columns("R1_AumConDetraFin")
            Me.dcR1_AumConDetra = MyBase.Columns("R1_AumConDetra")
            Me.dcR2_AumConDetraIni = MyBase.Columns("R2_AumConDetraIni")
            Me.dcR2_AumConDetraFin = MyBase.Columns("R2_AumConDetraFin")
            Me.dcR2_AumConDetra = MyBase.Columns("R2_AumConDetra")
            Me.dcR3_AumConDetraIni = MyBase.Columns("R3_AumConDetraIni")
            Me.dcR3_AumConDetraFin = MyBase.Columns("R3_AumConDetraFin")
            Me.dcR3_AumConDetra = MyBase.Columns("R3_AumConDetra")
            Me.dcR4_AumConDetraIni = MyBase.Columns("R4_AumConDetraIni")
            Me.dcR4_AumConDetraFin = MyBase.Columns("R4_AumConDetraFin")
            Me.dcR4_AumConDetra = MyBase.Columns("R4_AumConDetra")
            Me.dcR5_AumConDetraIni = MyBase.Columns("R5_AumConDetraIni")
            Me.dcR5_AumConDetraFin = MyBase.Columns("R5_AumConDetraFin")
            Me.dcR5_AumConDetra = MyBase.Columns("R5_AumConDetra")
            ' On this path InitClass never ran, so the AutoIncrement, seed, step and AllowDBNull
            ' settings of Sys_Identity are whatever the merged schema supplied.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' This is the column layout for a new table. String columns have a MaxLength, and
        ''' assigning a longer string throws ArgumentException. Decimal columns have no default and
        ''' allow DBNull, so a new row holds DBNull in every amount column until it is set.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are the name, the data type, the expression and the mapping. A Nothing
            ' expression makes a plain stored column, and MappingType.Element writes the value as
            ' a child element when the set is saved as XML.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FLAG accepts at most one character.
            Me.dcFLAG.MaxLength = 1
            ' The order of the Add calls fixes the ordinals, out of 33 columns: FLAG is 0,
            ' ChiavePadre is 4, R1_ConDetraIni is 7 and Sys_Identity is 32. Any code that reads
            ' cells by position depends on this order.
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most six characters. For example, "ABCDEF" is stored, while
            ' "ABCDEFG" throws when it is written to the cell.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar takes at most four characters, so a five-character string throws when it is
            ' written.
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit takes a single character, the same as FLAG.
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The key is at most three characters.
            Me.dcChiavePadre.MaxLength = 3
            ' This property is only metadata. Uniqueness and FindByKey depend on the constraint
            ' added at the end of InitClass, not on this entry.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The extended property is set before the column joins the table, and it travels with
            ' the column when the schema is written out as XML.
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' A Decimal column with no DefaultValue holds DBNull in a new row. The typed getters
            ' pass that DBNull to GetFieldDec, and the helper's handling decides what callers see.
            Me.dcDedFigli3Anni = New System.Data.DataColumn("DedFigli3Anni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDedFigli3Anni)
            ' DetraAltriFamCar is column 6. Like every amount column in this table, it allows
            ' DBNull and has no length limit.
            Me.dcDetraAltriFamCar = New System.Data.DataColumn("DetraAltriFamCar", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDetraAltriFamCar)
            ' Nothing in this table checks that an Ini value is below its Fin value, or that the
            ' R1 to R3 and R1 to R5 ranges are ordered or free of overlap. Callers must keep them
            ' consistent.
            Me.dcR1_ConDetraIni = New System.Data.DataColumn("R1_ConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ConDetraIni)
            ' The Ini, Fin and amount columns of each range sit side by side, so R1 occupies
            ' columns 7 to 9, R2 occupies 10 to 12 and R3 occupies 13 to 15.
            Me.dcR1_ConDetraFin = New System.Data.DataColumn("R1_ConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ConDetraFin)
            Me.dcR1_ConDetra = New System.Data.DataColumn("R1_ConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ConDetra)
            Me.dcR2_ConDetraIni = New System.Data.DataColumn("R2_ConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ConDetraIni)
            Me.dcR2_ConDetraFin = New System.Data.DataColumn("R2_ConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ConDetraFin)
            Me.dcR2_ConDetra = New System.Data.DataColumn("R2_ConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ConDetra)
            Me.dcR3_ConDetraIni = New System.Data.DataColumn("R3_ConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ConDetraIni)
            Me.dcR3_ConDetraFin = New System.Data.DataColumn("R3_ConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ConDetraFin)
            Me.dcR3_ConDetra = New System.Data.DataColumn("R3_ConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_ConDetra)
            ' R1_ConDetraLim is column 16. It comes after the three ranges rather than inside the
            ' R1 group, and nothing in this table ties it to R1_ConDetraIni or R1_ConDetraFin.
            Me.dcR1_ConDetraLim = New System.Data.DataColumn("R1_ConDetraLim", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ConDetraLim)
            ' The second group follows the same pattern of Ini, Fin and amount, five times over:
            ' R1 at columns 17 to 19 through R5 at columns 29 to 31.
            Me.dcR1_AumConDetraIni = New System.Data.DataColumn("R1_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetraIni)
            Me.dcR1_AumConDetraFin = New System.Data.DataColumn("R1_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetraFin)
            Me.dcR1_AumConDetra = New System.Data.DataColumn("R1_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_AumConDetra)
            Me.dcR2_AumConDetraIni = New System.Data.DataColumn("R2_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetraIni)
            Me.dcR2_AumConDetraFin = New System.Data.DataColumn("R2_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetraFin)
            Me.dcR2_AumConDetra = New System.Data.DataColumn("R2_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_AumConDetra)
            Me.dcR3_AumConDetraIni = New System.Data.DataColumn("R3_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetraIni)
            Me.dcR3_AumConDetraFin = New System.Data.DataColumn("R3_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetraFin)
            Me.dcR3_AumConDetra = New System.Data.DataColumn("R3_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_AumConDetra)
            ' R4 and R5 exist only in this second group. There is no R4_ConDetra or R5_ConDetra
            ' column.
            Me.dcR4_AumConDetraIni = New System.Data.DataColumn("R4_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetraIni)
            Me.dcR4_AumConDetraFin = New System.Data.DataColumn("R4_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetraFin)
            Me.dcR4_AumConDetra = New System.Data.DataColumn("R4_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_AumConDetra)
            Me.dcR5_AumConDetraIni = New System.Data.DataColumn("R5_AumConDetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetraIni)
            Me.dcR5_AumConDetraFin = New System.Data.DataColumn("R5_AumConDetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetraFin)
            Me.dcR5_AumConDetra = New System.Data.DataColumn("R5_AumConDetra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_AumConDetra)
            ' Values are generated in memory per table instance, starting at 1 and rising by 1.
            ' The column is not part of the key and has no unique constraint.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With AutoIncrement on, a new row receives its value when it is created, so
            ' AllowDBNull False does not make a fresh row fail. It only rejects a DBNull that is
            ' written explicitly later.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row gets 1, the second gets 2, and so on. A value
            ' that was handed to a removed row is not given out again.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is added last, so it is column 32 and comes after every other column.
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Because isPrimaryKey is True, ChiavePadre becomes the table's PrimaryKey. This is
            ' what lets Rows.Find in FindByKey work. It also makes ChiavePadre reject DBNull.
            ' While EnforceConstraints is True, adding a row whose key another row already uses
            ' throws ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_229", New DataColumn() {dcChiavePadre}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the cached field rather than doing a fresh lookup, so it
        ''' reflects the last InitClass or InitVars. Every typed row property reads its column
        ''' through one of these on each access.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' This is the only column in the PrimaryKey that InitClass sets, and it is the one
        ''' Rows.Find compares against.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property DedFigli3AnniColumn() As System.Data.DataColumn
            Get
                Return Me.dcDedFigli3Anni
            End Get
        End Property

        Public ReadOnly Property DetraAltriFamCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDetraAltriFamCar
            End Get
        End Property

        Public ReadOnly Property R1_ConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_ConDetraIni
            End Get
        End Property

        Public ReadOnly Property R1_ConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_ConDetraFin
            End Get
        End Property

        Public ReadOnly Property R1_ConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_ConDetra
            End Get
        End Property

        Public ReadOnly Property R2_ConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_ConDetraIni
            End Get
        End Property

        Public ReadOnly Property R2_ConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_ConDetraFin
            End Get
        End Property

        Public ReadOnly Property R2_ConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_ConDetra
            End Get
        End Property

        Public ReadOnly Property R3_ConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_ConDetraIni
            End Get
        End Property

        Public ReadOnly Property R3_ConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_ConDetraFin
            End Get
        End Property

        Public ReadOnly Property R3_ConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_ConDetra
            End Get
        End Property

        Public ReadOnly Property R1_ConDetraLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_ConDetraLim
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R1_AumConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR1_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R2_AumConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR2_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R3_AumConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR3_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R4_AumConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR4_AumConDetra
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AumConDetraIni
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AumConDetraFin
            End Get
        End Property

        Public ReadOnly Property R5_AumConDetraColumn() As System.Data.DataColumn
            Get
                Return Me.dcR5_AumConDetra
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn is the only Int32 column. Every other ...Column property returns
        ''' either a String column or a Decimal column.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, and that collection still includes rows in Deleted
        ''' state. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_229Row
            Get
                ' As the Default property, this lets callers write table(0) to get the first row,
                ' already typed as _740_229Row.
                Return CType(Me.Rows(index), _740_229Row)
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs. It can therefore be
        ''' larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows that New_740_229Row created but that have not yet been added are not in
                ' Rows, so they are not counted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the columns but no rows. InitVars rebinds every dc field to the
        ''' copy's own columns by name. Without this call, the typed row properties on the copy
        ''' would look up columns that do not belong to the copy.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_229DataTable = CType(MyBase.Clone, _740_229DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It only joins the table, and is only checked against the key
        ''' constraint, when passed to Add_740_229Row.
        ''' </summary>
        Public Function New_740_229Row() As _740_229Row
            ' The new row holds DBNull in ChiavePadre, which the key rejects. The key therefore
            ' has to be set before the row goes to Add_740_229Row.
            Return CType(Me.NewRow, _740_229Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once. Unlike marking it deleted, this leaves no Deleted
        ''' row in the change set.
        ''' </summary>
        Public Sub Remove_740_229Row(ByVal row As _740_229Row)
            ' The row must currently belong to this table. A row from another table, or one that
            ' has already been removed, makes Rows.Remove throw.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' This throws if the row's ChiavePadre is DBNull or already used by another row. The row
        ''' must come from this table's New_740_229Row.
        ''' </summary>
        Public Sub Add_740_229Row(ByVal row As _740_229Row)
            ' A row already in a table cannot be added again. A row taken out with
            ' Remove_740_229Row is detached, however, so it can be added back.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration covers every row in Rows, including those marked Deleted. Reading a typed
        ''' property on such a row throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows are returned as Object, so callers cast each item to _740_229Row. That cast
            ' holds because of NewRowFromBuilder.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row this table creates is a _740_229Row. That is why the casts in Item,
        ''' New_740_229Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder is passed on unchanged, because DataRow takes its table and its record
            ' from it.
            Return New _740_229Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' GetRowType has to name the same class that NewRowFromBuilder builds, since the table
            ' reports this type as the kind of row it holds.
            Return GetType(_740_229Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs the PrimaryKey set by the unique constraint in InitClass. It returns
        ''' Nothing when no row has this key. Matching follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String) As _740_229Row
            ' The one-element array matches the single-column PrimaryKey. If the table has no
            ' PrimaryKey, as after a merge of a schema without the constraint, Rows.Find throws
            ' MissingPrimaryKeyException instead of returning Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_229Row)
        End Function
    End Class

    ''' <summary>
    ''' This is the typed row. Every property goes through the framework helpers GetField and
    ''' SetField instead of reading the cell directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_229Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This holds the table object itself, not a copy of its columns. A later InitVars on that
        ''' table is therefore seen by the row at once, because the dc fields are read anew on each
        ''' property access.
        ''' </summary>
        Private dt740_229 As _740_229DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor runs first, because Me.Table is read from the state that it
            ' sets up from the builder.
            MyBase.New(rb)
            ' The owning table is captured once, when the row is built. All column lookups in this
            ' row go through that table's typed fields.
            Me.dt740_229 = CType(Me.Table, _740_229DataTable)
        End Sub

        ''' <summary>
        ''' Every typed getter below follows this pattern. It reads the raw cell into val, passes
        ''' val to the framework helper, and then assigns val back to the cell only if it no longer
        ''' matches the cell. A plain read therefore writes nothing: it raises no ColumnChanging or
        ''' ColumnChanged and leaves the row state alone. When the helper did change val, the
        ''' write-back is an ordinary DataRow assignment, subject to the same checks as a set.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' If InitVars left FLAGColumn as Nothing, the Item read below throws before the
                ' helper runs.
                Dim dc As System.Data.DataColumn = dt740_229.FLAGColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As String = GetFieldString(val, dt740_229.FLAGColumn.ColumnName)
                ' Object.Equals compares boxed strings by content, so a helper that returns a new
                ' but equal string causes no write. A cell that stays DBNull is left alone as
                ' well.
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As String)
                ' The setter uses the same read-pass-write sequence. SetField receives the current
                ' cell value along with the new one, and val is then stored into the cell.
                Dim dc As System.Data.DataColumn = dt740_229.FLAGColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.FLAGColumn.ColumnName)
                ' Unlike the getter, the setter writes without comparing first. Assigning the
                ' value a cell already holds still goes through the DataRow assignment and raises
                ' ColumnChanging and ColumnChanged.
                MyBase.Item(dc) = val
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_229.DatVarColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As String = GetFieldString(val, dt740_229.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_229.DatVarColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.DatVarColumn.ColumnName)
                ' DatVar's six-character limit is checked at this write, after SetField has run. A
                ' seven-character result throws ArgumentException, and the cell keeps its old
                ' value.
                MyBase.Item(dc) = val
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_229.OraVarColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As String = GetFieldString(val, dt740_229.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_229.OraVarColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.OraVarColumn.ColumnName)
                ' OraVar's four-character limit applies at this write, so a longer result from
                ' SetField throws here.
                MyBase.Item(dc) = val
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim dc As System.Data.DataColumn = dt740_229.FlagEditColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As String = GetFieldString(val, dt740_229.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As System.Data.DataColumn = dt740_229.FlagEditColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.FlagEditColumn.ColumnName)
                ' FlagEdit's one-character limit applies at this write. For example, "S" is
                ' stored, while "SI" throws.
                MyBase.Item(dc) = val
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' A row already in the table cannot hold DBNull here because of the key. A
                ' detached row from New_740_229Row still does until its key is set.
                Dim dc As System.Data.DataColumn = dt740_229.ChiavePadreColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As String = GetFieldString(val, dt740_229.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As String)
                ' Changing the key of a row already in the table is checked against the unique
                ' constraint. A key used by another row throws ConstraintException.
                Dim dc As System.Data.DataColumn = dt740_229.ChiavePadreColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.ChiavePadreColumn.ColumnName)
                ' This write also enforces the three-character limit, so "ABCD" throws. On a
                ' detached row, uniqueness is not checked until the row goes through
                ' Add_740_229Row.
                MyBase.Item(dc) = val
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form is the same read as the overload below, with bolNegative passed
        ''' as False.
        ''' </summary>
        Public Property [DedFigli3Anni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.DedFigli3AnniColumn
                Dim val As Object = MyBase.Item(dc)
                ' Decimal equality ignores scale in the comparison after GetFieldDec. A cell
                ' holding 1.0 and a val of 1.00 count as equal, so no write follows.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.DedFigli3AnniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.DedFigli3AnniColumn
                Dim val As Object = MyBase.Item(dc)
                ' Value is a non-nullable Decimal, so no caller can put DBNull into the cell
                ' through this property.
                SetField(val, Value, dt740_229.DedFigli3AnniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        ''' <summary>
        ''' This overload only adds the choice of bolNegative for GetFieldDec. It has no setter, so
        ''' writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property [DedFigli3Anni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.DedFigli3AnniColumn
                Dim val As Object = MyBase.Item(dc)
                ' Both forms of DedFigli3Anni read the same cell and use the same write-back step.
                ' They differ only in the third argument passed to GetFieldDec.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.DedFigli3AnniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [DetraAltriFamCar]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.DetraAltriFamCarColumn
                Dim val As Object = MyBase.Item(dc)
                ' DetraAltriFamCar is read in the same way as DedFigli3Anni, with bolNegative
                ' fixed at False.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.DetraAltriFamCarColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.DetraAltriFamCarColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.DetraAltriFamCarColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        ''' <summary>
        ''' From C#, this overload appears as the method get_DetraAltriFamCar(bool), because C# has
        ''' no syntax for a non-default property with parameters.
        ''' </summary>
        Public ReadOnly Property [DetraAltriFamCar](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.DetraAltriFamCarColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.DetraAltriFamCarColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_ConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_ConDetraIni, column 7, is read on its own. No getter here looks at the
                ' matching Fin value.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_ConDetraIniColumn.ColumnName)
                ' Writing Ini never touches R1_ConDetraFin. A caller that updates a range must set
                ' both columns, or the pair is left half-changed.
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_ConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_ConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_ConDetraFin is column 8, and it is read with bolNegative False like every
                ' parameterless decimal getter in this class.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_ConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_ConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_ConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_ConDetra, column 9, is the amount column of the first range. It is stored
                ' separately from the range bounds and is never derived from them here.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_ConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_ConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_ConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R2_ConDetraIni is column 10. The R2 properties repeat the R1 pattern exactly,
                ' with only the column changed.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R2_ConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_ConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_ConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                ' The getter can write to the row when the helper changes val. Reading
                ' R2_ConDetraFin on a row during an edit can therefore change the proposed value,
                ' which is not possible with a plain cell read.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R2_ConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_ConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_ConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' A row in Deleted state throws here at the Item read, before SetField runs, so a
                ' deleted row cannot be changed through this setter.
                SetField(val, Value, dt740_229.R2_ConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_ConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_ConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_ConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R3_ConDetraIni is column 13, the start of the last range in the first group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_ConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_ConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_ConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_ConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_ConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_ConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                ' R3_ConDetra, column 15, closes the first group. The next property,
                ' R1_ConDetraLim, belongs to neither group.
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_ConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_ConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_ConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_ConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_ConDetraLim]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraLimColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_ConDetraLim is read like the range columns, but only one such limit column
                ' exists, and it is tied to the R1 name alone.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraLimColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraLimColumn
                Dim val As Object = MyBase.Item(dc)
                ' The value written here is not compared with R1_ConDetra or any other amount, so
                ' a limit below the amount it would cap is accepted.
                SetField(val, Value, dt740_229.R1_ConDetraLimColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_ConDetraLim](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_ConDetraLimColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_ConDetraLimColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_AumConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_AumConDetraIni, column 17, opens the second group. Its R1 is unrelated in the
                ' table structure to R1_ConDetraIni, because each group's R numbers are separate
                ' columns.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_AumConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_AumConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_AumConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_AumConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_AumConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R1_AumConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R1_AumConDetra, column 19, is the amount column of the first range in the second
                ' group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R1_AumConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R1_AumConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R1_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R1_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_AumConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R2_AumConDetraIni is column 20. Like every Ini column, it has no link to the Fin
                ' column after it.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R2_AumConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_AumConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_AumConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R2_AumConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_AumConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R2_AumConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R2_AumConDetra is column 22. Its DBNull state on a new row persists until a
                ' setter or a load fills it.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R2_AumConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R2_AumConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R2_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R2_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_AumConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R3_AumConDetraIni is column 23, the start of the third range in the second
                ' group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_AumConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_AumConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_AumConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_AumConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_AumConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R3_AumConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R3_AumConDetra is column 25. From here on, the properties belong to ranges that
                ' have no counterpart in the first group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R3_AumConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R3_AumConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R3_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R3_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R4_AumConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R4_AumConDetraIni, column 26, opens the fourth range, which exists only in the
                ' second group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R4_AumConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R4_AumConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R4_AumConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R4_AumConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R4_AumConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R4_AumConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R4_AumConDetra is column 28. Its getter and setter follow the same read, helper
                ' and write-back sequence as every other amount.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R4_AumConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R4_AumConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R4_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R4_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R5_AumConDetraIni]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                ' R5_AumConDetraIni, column 29, opens the last range of the second group.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraIniColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R5_AumConDetraIniColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R5_AumConDetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraIniColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R5_AumConDetraFin]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraFinColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R5_AumConDetraFinColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R5_AumConDetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraFinColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        Public Property [R5_AumConDetra]() As Decimal
            Get
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                ' R5_AumConDetra, column 31, is the last amount column. Only Sys_Identity comes
                ' after it in the ordinal order.
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                SetField(val, Value, dt740_229.R5_AumConDetraColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

        Public ReadOnly Property [R5_AumConDetra](ByVal bolNegative As Boolean) As Decimal
            Get
                ' The bolNegative overload ends with R5_AumConDetra. Every Decimal column in the
                ' table has one such read-only overload, and the String and Int32 properties have
                ' none.
                Dim dc As System.Data.DataColumn = dt740_229.R5_AumConDetraColumn
                Dim val As Object = MyBase.Item(dc)
                Dim ret As Decimal = GetFieldDec(val, dt740_229.R5_AumConDetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' The value is normally generated by the column's AutoIncrement, but this setter lets a
        ''' caller overwrite it. No constraint stops two rows from sharing the same value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As System.Data.DataColumn = dt740_229.Sys_IdentityColumn
                Dim val As Object = MyBase.Item(dc)
                ' GetFieldInt matches the Int32 type of this column and takes no bolNegative
                ' argument. Because the column rejects DBNull, a row that has been added to the
                ' table holds an Int32 here.
                Dim ret As Integer = GetFieldInt(val, dt740_229.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dc), val) Then MyBase.Item(dc) = val
                Return ret
            End Get
            Set(ByVal value As Integer)
                Dim dc As System.Data.DataColumn = dt740_229.Sys_IdentityColumn
                Dim val As Object = MyBase.Item(dc)
                ' SetField receives an Integer here. A later write of DBNull through the column
                ' object, not this property, is what AllowDBNull False rejects.
                SetField(val, value, dt740_229.Sys_IdentityColumn.ColumnName)
                MyBase.Item(dc) = val
            End Set
        End Property

    End Class


End Class

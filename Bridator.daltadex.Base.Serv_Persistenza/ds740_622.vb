' Defines a typed DataSet that holds one table named "740_622" with 43 columns, plus a typed row
' class that has one property per column. The table's schema comes from one of two places. A new
' instance builds it in code through the InitClass methods. A deserialized instance rebuilds it
' from an "XmlSchema" entry, merges that schema in, and then binds column fields by name through
' InitVars. Both the DataSet and the table cache references to their table and columns, and every
' row property reads through those caches, so the caches must be refreshed after deserialization
' or Clone. Three Int16 setters check the incoming value against a fixed list and show a message
' box instead of storing a value that is not on the list.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

''' <summary>
''' Represents a strongly typed in-memory cache of data.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_622
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. The _740_622 property returns this field
    ''' directly, so it must be reassigned whenever the Tables collection is filled outside
    ''' InitClass, as happens during deserialization and in Clone. Until then it is Nothing or
    ''' refers to another table.
    ''' </summary>
    Private dt740_622 As _740_622DataTable
    ''' <summary>
    ''' Constructs an empty instance whose schema is built entirely in code.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Runs after MyBase.New so the base DataSet exists before the typed table is created and
        ' added to its Tables collection.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is read from the "XmlSchema" entry when it holds a
    ''' string; otherwise the constructor falls back to the schema built in code. In both branches
    ''' the rows are loaded last by GetSerializationData, so the table and its columns must already
    ''' exist by then.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue raises SerializationException when the named entry is absent.
        ' If the entry holds Nothing, the Else branch builds the schema with InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            ' A scratch DataSet parses the schema text. Its definitions are then copied into this
            ' instance by Merge rather than being read straight into it.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the parsed schema has no table with this name, no typed table is added, and
            ' InitVars below leaves the cached field Nothing.
            If (Not (ds.Tables("740_622")) Is Nothing) Then
                ' The wrapping constructor takes only the table name and adds no columns. The
                ' columns arrive in the Merge below, which finds this table by its matching name.
                MyBase.Tables.Add(New _740_622DataTable(ds.Tables("740_622")))
            End If
            ' The name and the EnforceConstraints setting are taken from the parsed schema, so the
            ' rebuilt instance matches what was serialized rather than the defaults set in
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column and constraint of the scratch tables
            ' into the same-named tables here. This gives the empty typed table its columns and
            ' adds any other tables as plain tables. The scratch DataSet holds schema only, so no
            ' rows are merged, and preserveChanges False has nothing to act on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must come after Merge. InitVars looks columns up by name, and before the
            ' merge the typed table has none, so every cached column would be Nothing and every
            ' row property would fail.
            Me.InitVars()
        Else
            ' No schema string was stored, so the code builds the same table a new instance gets.
            InitClass()
        End If
        ' Loads the serialized row data into the schema prepared above. It has to be the last step
        ' because the rows need the typed table and its columns to land in.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table field by name and then has the table rebind its column fields. It
    ''' is used after deserialization and after Clone. If a table named "740_622" exists but is not
    ''' a _740_622DataTable, the CType raises InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_622 = CType(Me.Tables("740_622"), _740_622DataTable)
        ' When the table is absent the field is Nothing, and the column rebinding is skipped
        ' rather than failing.
        If (Not (dt740_622) Is Nothing) Then
            dt740_622.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema for a new instance. The table's own constructor has already created all 43
    ''' columns and the unique key by the time the table is added here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_622"
        ' With EnforceConstraints True, the table's five-column unique key is checked on every row
        ' add and on every change to a key column. A duplicate raises ConstraintException at that
        ' moment.
        Me.EnforceConstraints = True
        dt740_622 = New _740_622DataTable
        ' The field and the Tables collection now refer to the same table object, which is what
        ' the _740_622 property relies on.
        MyBase.Tables.Add(dt740_622)
    End Sub

    ''' <summary>
    ''' Returning False stops property persistence from writing the Tables collection. The tables
    ''' are recreated by InitClass or restored from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to the Relations collection; no relations are defined in this class.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search that returns the first table whose runtime type equals objtype exactly. A base
    ''' type never matches a derived table. For example, GetType(_740_622DataTable) returns the
    ''' typed table, while GetType(DataTable) returns Nothing. Nothing is also returned when no
    ''' table matches or the collection is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            ' Object.Equals on two Type objects compares type identity, so inheritance is not
            ' considered.
            If Object.Equals(dt.GetType, objtype) Then
                ' Returning a DataTable where DataTableBase is declared compiles only because
                ' Option Strict Off allows an implicit narrowing conversion. That conversion is
                ' checked at run time.
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so the result is valid only after
    ''' InitClass or InitVars has set it.
    ''' </summary>
    ReadOnly Property _740_622() As _740_622DataTable
        Get
            Return dt740_622
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure without any rows into a new instance of this class.
    ''' InitVars then binds the copy's cached table and column fields to the table held in the
    ''' copy's own Tables collection. Without that step, the copy's _740_622 property and its rows'
    ''' accessors would not reach the copy's schema.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds740_622 As ds740_622 = CType(MyBase.Clone, ds740_622)
        ds740_622.InitVars()
        Return ds740_622
    End Function
    ''' <summary>
    ''' Typed table with 43 cached columns, a five-column primary key, a typed row factory and
    ''' lookup by key. It implements IEnumerable over its rows, so For Each can run directly on the
    ''' table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
            Public Class _740_622DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Cached column references, one per column. They are filled by InitClass when the table
        ''' builds its own schema, or by InitVars when the schema came from elsewhere. Every Column
        ''' property and every row property reads them, so a field left Nothing breaks the accessors
        ''' for that column.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcP51_NumImm As System.Data.DataColumn
        Private dcP51_Condominio As System.Data.DataColumn
        Private dcP51_CodCom As System.Data.DataColumn
        Private dcP51_FlagLoc As System.Data.DataColumn
        Private dcP51_TerUrb As System.Data.DataColumn
        Private dcP51_UrbCom As System.Data.DataColumn
        Private dcP51_Foglio As System.Data.DataColumn
        Private dcP51_PartC1 As System.Data.DataColumn
        Private dcP51_PartC2 As System.Data.DataColumn
        Private dcP51_SubAlt As System.Data.DataColumn
        Private dcP52_NumImm As System.Data.DataColumn
        Private dcP52_Condominio As System.Data.DataColumn
        Private dcP52_CodCom As System.Data.DataColumn
        Private dcP52_FlagLoc As System.Data.DataColumn
        Private dcP52_TerUrb As System.Data.DataColumn
        Private dcP52_UrbCom As System.Data.DataColumn
        Private dcP52_Foglio As System.Data.DataColumn
        Private dcP52_PartC1 As System.Data.DataColumn
        Private dcP52_PartC2 As System.Data.DataColumn
        Private dcP52_SubAlt As System.Data.DataColumn
        Private dcE54_NumImm As System.Data.DataColumn
        Private dcE54_Condominio As System.Data.DataColumn
        Private dcE54_ConData As System.Data.DataColumn
        Private dcE54_ConSerie As System.Data.DataColumn
        Private dcE54_ConNum As System.Data.DataColumn
        Private dcE54_ConSottoNum As System.Data.DataColumn
        Private dcE54_ConCodComUffReg As System.Data.DataColumn
        Private dcE54_AccCodId As System.Data.DataColumn
        Private dcE54_AccData As System.Data.DataColumn
        Private dcE54_AccNum As System.Data.DataColumn
        Private dcE54_AccCodPro As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass. It creates the columns and key, then assigns fixed
        ''' values to five settings declared on the base class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_622")
            InitClass()
            ' These five assignments are identical in both constructors, so a table gets the same
            ' settings whether its schema came from code or from a serialized schema.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only while deserializing. Only the name of the given table is taken; its columns,
        ''' constraints and rows are not copied, and InitClass does not run. The table therefore has
        ''' no columns until Merge adds them and InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name in the current Columns collection. DataColumnCollection
        ''' returns Nothing for an unknown name, so a schema missing a column leaves only that field
        ''' Nothing. InitVars itself does not fail in that case.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcP51_NumImm = MyBase.Columns("P51_NumImm")
            dcP51_Condominio = MyBase.Columns("P51_Condominio")
            dcP51_CodCom = MyBase.Columns("P51_CodCom")
            dcP51_FlagLoc = MyBase.Columns("P51_FlagLoc")
            dcP51_TerUrb = MyBase.Columns("P51_TerUrb")
            dcP51_UrbCom = MyBase.Columns("P51_UrbCom")
            dcP51_Foglio = MyBase.Columns("P51_Foglio")
            dcP51_PartC1 = MyBase.Columns("P51_PartC1")
            dcP51_PartC2 = MyBase.Columns("P51_PartC2")
            dcP51_SubAlt = MyBase.Columns("P51_SubAlt")
            dcP52_NumImm = MyBase.Columns("P52_NumImm")
            dcP52_Condominio = MyBase.Columns("P52_Condominio")
            dcP52_CodCom = MyBase.Columns("P52_CodCom")
            dcP52_FlagLoc = MyBase.Columns("P52_FlagLoc")
            dcP52_TerUrb = MyBase.Columns("P52_TerUrb")
            dcP52_UrbCom = MyBase.Columns("P52_UrbCom")
            dcP52_Foglio = MyBase.Columns("P52_Foglio")
            dcP52_PartC1 = MyBase.Columns("P52_PartC1")
            dcP52_PartC2 = MyBase.Columns("P52_PartC2")
            dcP52_SubAlt = MyBase.Columns("P52_SubAlt")
            dcE54_NumImm = MyBase.Columns("E54_NumImm")
            dcE54_Condominio = MyBase.Columns("E54_Condominio")
            dcE54_ConData = MyBase.Columns("E54_ConData")
            dcE54_ConSerie = MyBase.Columns("E54_ConSerie")
            dcE54_ConNum = MyBase.Columns("E54_ConNum")
            dcE54_ConSottoNum = MyBase.Columns("E54_ConSottoNum")
            dcE54_ConCodComUffReg = MyBase.Columns("E54_ConCodComUffReg")
            dcE54_AccCodId = MyBase.Columns("E54_AccCodId")
            dcE54_AccData = MyBase.Columns("E54_AccData")
            dcE54_AccNum = MyBase.Columns("E54_AccNum")
            dcE54_AccCodPro = MyBase.Columns("E54_AccCodPro")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the columns in a fixed order, which gives them ordinals 0 to 42, and adds the
        ''' composite key last. Every string column gets a MaxLength, and storing a longer string
        ''' raises ArgumentException. For example, "AB" is rejected by FLAG, which allows 1
        ''' character. The Int16 and Int32 columns carry no length limit.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry in ExtendedProperties is only a tag for other code to read; it does
            ' not constrain the column. The key itself comes from the UniqueConstraint at the end
            ' of this method. This column and the next three receive the tag.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Calcolo and the NumImm, TerUrb and ConSerie columns are Int16. Their row properties
            ' read them through GetFieldShort rather than GetFieldString.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            ' Start of a ten-column P51_ group. The P52_ group that follows repeats the same
            ' suffixes, types and lengths column for column, so the two groups have identical
            ' shape.
            dcP51_NumImm = New DataColumn("P51_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP51_NumImm)
            dcP51_Condominio = New DataColumn("P51_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcP51_Condominio)
            dcP51_CodCom = New DataColumn("P51_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_CodCom.MaxLength = 4
            MyBase.Columns.Add(dcP51_CodCom)
            dcP51_FlagLoc = New DataColumn("P51_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcP51_FlagLoc)
            dcP51_TerUrb = New DataColumn("P51_TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP51_TerUrb)
            dcP51_UrbCom = New DataColumn("P51_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_UrbCom.MaxLength = 3
            MyBase.Columns.Add(dcP51_UrbCom)
            dcP51_Foglio = New DataColumn("P51_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcP51_Foglio)
            dcP51_PartC1 = New DataColumn("P51_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_PartC1.MaxLength = 5
            MyBase.Columns.Add(dcP51_PartC1)
            dcP51_PartC2 = New DataColumn("P51_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_PartC2.MaxLength = 4
            MyBase.Columns.Add(dcP51_PartC2)
            dcP51_SubAlt = New DataColumn("P51_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcP51_SubAlt)
            dcP52_NumImm = New DataColumn("P52_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP52_NumImm)
            dcP52_Condominio = New DataColumn("P52_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcP52_Condominio)
            dcP52_CodCom = New DataColumn("P52_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_CodCom.MaxLength = 4
            MyBase.Columns.Add(dcP52_CodCom)
            dcP52_FlagLoc = New DataColumn("P52_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcP52_FlagLoc)
            dcP52_TerUrb = New DataColumn("P52_TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP52_TerUrb)
            dcP52_UrbCom = New DataColumn("P52_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_UrbCom.MaxLength = 3
            MyBase.Columns.Add(dcP52_UrbCom)
            dcP52_Foglio = New DataColumn("P52_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcP52_Foglio)
            dcP52_PartC1 = New DataColumn("P52_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_PartC1.MaxLength = 5
            MyBase.Columns.Add(dcP52_PartC1)
            dcP52_PartC2 = New DataColumn("P52_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_PartC2.MaxLength = 4
            MyBase.Columns.Add(dcP52_PartC2)
            dcP52_SubAlt = New DataColumn("P52_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcP52_SubAlt)
            ' Start of the eleven-column E54_ group. It mixes strings from 1 to 17 characters long
            ' with two Int16 columns, NumImm and ConSerie.
            dcE54_NumImm = New DataColumn("E54_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE54_NumImm)
            dcE54_Condominio = New DataColumn("E54_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcE54_Condominio)
            dcE54_ConData = New DataColumn("E54_ConData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConData.MaxLength = 8
            MyBase.Columns.Add(dcE54_ConData)
            dcE54_ConSerie = New DataColumn("E54_ConSerie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE54_ConSerie)
            dcE54_ConNum = New DataColumn("E54_ConNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConNum.MaxLength = 6
            MyBase.Columns.Add(dcE54_ConNum)
            dcE54_ConSottoNum = New DataColumn("E54_ConSottoNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConSottoNum.MaxLength = 3
            MyBase.Columns.Add(dcE54_ConSottoNum)
            dcE54_ConCodComUffReg = New DataColumn("E54_ConCodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConCodComUffReg.MaxLength = 4
            MyBase.Columns.Add(dcE54_ConCodComUffReg)
            dcE54_AccCodId = New DataColumn("E54_AccCodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccCodId.MaxLength = 17
            MyBase.Columns.Add(dcE54_AccCodId)
            dcE54_AccData = New DataColumn("E54_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccData.MaxLength = 8
            MyBase.Columns.Add(dcE54_AccData)
            dcE54_AccNum = New DataColumn("E54_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccNum.MaxLength = 9
            MyBase.Columns.Add(dcE54_AccNum)
            dcE54_AccCodPro = New DataColumn("E54_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccCodPro.MaxLength = 2
            MyBase.Columns.Add(dcE54_AccCodPro)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment column. Each row created by this table receives the next number,
            ' starting at 1 and stepping by 1, so three new rows receive 1, 2 and 3. The column
            ' rejects nulls but is not part of the unique key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' This column rejects nulls and has neither a default nor an auto-increment. A row
            ' must therefore be given a Sys_NumDic before Add_740_622Row, or DataRowCollection.Add
            ' raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True argument makes these five columns the table's primary key. That sets
            ' AllowDBNull to False on them and is what allows Rows.Find in FindByKey. Uniqueness
            ' is judged on all five values together: ("A","B","C","D","1") and
            ' ("A","B","C","D","2") can coexist, but a second row with all five values equal
            ' raises ConstraintException. Sys_NumArc is part of this key even though it carries no
            ' "PK" tag.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_622", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field and is Nothing until InitClass or InitVars
        ''' has run. Row properties use these columns both to index the cell and to pass the
        ''' column's ColumnName to the base helpers.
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

        Public ReadOnly Property P51_NumImmColumn() As DataColumn
            Get
                Return dcP51_NumImm
            End Get
        End Property

        Public ReadOnly Property P51_CondominioColumn() As DataColumn
            Get
                Return dcP51_Condominio
            End Get
        End Property

        Public ReadOnly Property P51_CodComColumn() As DataColumn
            Get
                Return dcP51_CodCom
            End Get
        End Property

        Public ReadOnly Property P51_FlagLocColumn() As DataColumn
            Get
                Return dcP51_FlagLoc
            End Get
        End Property

        Public ReadOnly Property P51_TerUrbColumn() As DataColumn
            Get
                Return dcP51_TerUrb
            End Get
        End Property

        Public ReadOnly Property P51_UrbComColumn() As DataColumn
            Get
                Return dcP51_UrbCom
            End Get
        End Property

        Public ReadOnly Property P51_FoglioColumn() As DataColumn
            Get
                Return dcP51_Foglio
            End Get
        End Property

        Public ReadOnly Property P51_PartC1Column() As DataColumn
            Get
                Return dcP51_PartC1
            End Get
        End Property

        Public ReadOnly Property P51_PartC2Column() As DataColumn
            Get
                Return dcP51_PartC2
            End Get
        End Property

        Public ReadOnly Property P51_SubAltColumn() As DataColumn
            Get
                Return dcP51_SubAlt
            End Get
        End Property

        Public ReadOnly Property P52_NumImmColumn() As DataColumn
            Get
                Return dcP52_NumImm
            End Get
        End Property

        Public ReadOnly Property P52_CondominioColumn() As DataColumn
            Get
                Return dcP52_Condominio
            End Get
        End Property

        Public ReadOnly Property P52_CodComColumn() As DataColumn
            Get
                Return dcP52_CodCom
            End Get
        End Property

        Public ReadOnly Property P52_FlagLocColumn() As DataColumn
            Get
                Return dcP52_FlagLoc
            End Get
        End Property

        Public ReadOnly Property P52_TerUrbColumn() As DataColumn
            Get
                Return dcP52_TerUrb
            End Get
        End Property

        Public ReadOnly Property P52_UrbComColumn() As DataColumn
            Get
                Return dcP52_UrbCom
            End Get
        End Property

        Public ReadOnly Property P52_FoglioColumn() As DataColumn
            Get
                Return dcP52_Foglio
            End Get
        End Property

        Public ReadOnly Property P52_PartC1Column() As DataColumn
            Get
                Return dcP52_PartC1
            End Get
        End Property

        Public ReadOnly Property P52_PartC2Column() As DataColumn
            Get
                Return dcP52_PartC2
            End Get
        End Property

        Public ReadOnly Property P52_SubAltColumn() As DataColumn
            Get
                Return dcP52_SubAlt
            End Get
        End Property

        Public ReadOnly Property E54_NumImmColumn() As DataColumn
            Get
                Return dcE54_NumImm
            End Get
        End Property

        Public ReadOnly Property E54_CondominioColumn() As DataColumn
            Get
                Return dcE54_Condominio
            End Get
        End Property

        Public ReadOnly Property E54_ConDataColumn() As DataColumn
            Get
                Return dcE54_ConData
            End Get
        End Property

        Public ReadOnly Property E54_ConSerieColumn() As DataColumn
            Get
                Return dcE54_ConSerie
            End Get
        End Property

        Public ReadOnly Property E54_ConNumColumn() As DataColumn
            Get
                Return dcE54_ConNum
            End Get
        End Property

        Public ReadOnly Property E54_ConSottoNumColumn() As DataColumn
            Get
                Return dcE54_ConSottoNum
            End Get
        End Property

        Public ReadOnly Property E54_ConCodComUffRegColumn() As DataColumn
            Get
                Return dcE54_ConCodComUffReg
            End Get
        End Property

        Public ReadOnly Property E54_AccCodIdColumn() As DataColumn
            Get
                Return dcE54_AccCodId
            End Get
        End Property

        Public ReadOnly Property E54_AccDataColumn() As DataColumn
            Get
                Return dcE54_AccData
            End Get
        End Property

        Public ReadOnly Property E54_AccNumColumn() As DataColumn
            Get
                Return dcE54_AccNum
            End Get
        End Property

        Public ReadOnly Property E54_AccCodProColumn() As DataColumn
            Get
                Return dcE54_AccCodPro
            End Get
        End Property

        ''' <summary>
        ''' Fifth key column, so changing it through a row is subject to the same uniqueness check
        ''' as the four Chiave columns.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' This is the auto-increment column described in InitClass; it is not part of the key.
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
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in Rows order. An index outside 0 to Count - 1 raises
        ''' IndexOutOfRangeException from the collection. The cast holds because NewRowFromBuilder
        ''' creates every row of this table as a _740_622Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_622Row
            Get
                Return CType(MyBase.Rows(index), _740_622Row)
            End Get
        End Property

        ''' <summary>
        ''' Works the same way as the DataSet's Clone. The copy has its own DataColumn objects, so
        ''' its cached fields must be rebound by name from the copy's Columns collection, or its
        ''' column properties would not reach its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt740_622 As _740_622DataTable = CType(MyBase.Clone, _740_622DataTable)
            dt740_622.InitVars()
            Return dt740_622
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always matches. The new row carries
        ''' this table's schema and the next Sys_Identity number, but it is detached and not in Rows
        ''' until Add_740_622Row is called.
        ''' </summary>
        Public Function New_740_622Row() As _740_622Row
            Return CType(MyBase.NewRow, _740_622Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once, equivalent to Delete followed by
        ''' AcceptChanges for that row. No pending deletion remains for later update processing.
        ''' </summary>
        Public Sub Remove_740_622Row(ByVal row As _740_622Row)
            MyBase.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Adding applies the schema rules. A duplicate five-column key raises ConstraintException,
        ''' a null Sys_NumDic raises NoNullAllowedException, and a row created by a different table
        ''' raises ArgumentException.
        ''' </summary>
        Public Sub Add_740_622Row(ByVal row As _740_622Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows in collection order, typed as Object, so a For Each loop over the table
        ''' must cast each item to _740_622Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function


        ''' <summary>
        ''' DataTable calls this whenever it builds a row, including from NewRow and when loading
        ''' data. This is what makes every row in the table a _740_622Row and keeps the casts in
        ''' Item, New_740_622Row and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_622Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable the row class to use when it creates typed row arrays, such as the
        ''' results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_622Row)
        End Function

        ''' <summary>
        ''' The values must be passed in the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. The method returns Nothing when no row matches.
        ''' Rows.Find works only because the UniqueConstraint made these columns the primary key,
        ''' and strings are compared according to the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_622Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_622Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row with one property per column. Each property reads and writes the cell through
    ''' base-class helpers and passes along the column's name. The owning table is resolved once, in
    ''' the constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_622Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning typed table, captured at construction. Every property reaches its DataColumn
        ''' through this field.
        ''' </summary>
        Private dt740_622 As _740_622DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the DataRowBuilder, so the cast succeeds for every row built by
            ' the table's NewRowFromBuilder.
            dt740_622 = CType(Me.Table, _740_622DataTable)
        End Sub

        ''' <summary>
        ''' String-column pattern. The getter passes the raw cell value and the column name to
        ''' GetFieldString. The setter passes the current cell value, the new value and the column
        ''' name to SetField. Reading the cell of a row in Deleted state raises
        ''' DeletedRowInaccessibleException before any helper runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.FLAGColumn), dt740_622.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.FLAGColumn), Value, dt740_622.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.DatVarColumn), dt740_622.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.DatVarColumn), Value, dt740_622.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.OraVarColumn), dt740_622.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.OraVarColumn), Value, dt740_622.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.FlagEditColumn), dt740_622.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.FlagEditColumn), Value, dt740_622.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key column. An assignment that makes the row's five key values equal those of another
        ''' row in the table raises ConstraintException while EnforceConstraints is True.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.ChiavePadreDicColumn), dt740_622.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.ChiavePadreDicColumn), Value, dt740_622.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.ChiavePadreCustomColumn), dt740_622.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.ChiavePadreCustomColumn), Value, dt740_622.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.ChiaveCustomColumn), dt740_622.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.ChiaveCustomColumn), Value, dt740_622.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.ChiaveMovColumn), dt740_622.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.ChiaveMovColumn), Value, dt740_622.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16-column pattern. It has the same shape as the string properties but reads through
        ''' GetFieldShort.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.CalcoloColumn), dt740_622.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_622.CalcoloColumn), Value, dt740_622.CalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the TerUrb and ConSerie setters, this setter runs no allowed-value check, so any
        ''' Int16 is passed to SetField.
        ''' </summary>
        Public Property P51_NumImm() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.P51_NumImmColumn), dt740_622.P51_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_622.P51_NumImmColumn), Value, dt740_622.P51_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property P51_Condominio() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_CondominioColumn), dt740_622.P51_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_CondominioColumn), Value, dt740_622.P51_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property P51_CodCom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_CodComColumn), dt740_622.P51_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_CodComColumn), Value, dt740_622.P51_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property P51_FlagLoc() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_FlagLocColumn), dt740_622.P51_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_FlagLocColumn), Value, dt740_622.P51_FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property P51_TerUrb() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.P51_TerUrbColumn), dt740_622.P51_TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is a substring test on the value's decimal text. The values 0, 1 and 2 pass
                ' because "0", "1" and "2" occur in "0|1|2". The value 12 gives "12", which does
                ' not occur there, and -1 gives "-1", which does not occur either.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value opens a modal message box naming the value, the column and
                    ' the table. The setter then returns without writing, so the caller gets no
                    ' exception and the previous value stays in the cell.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P51_TerUrb della tabella 740_622", Value.ToString), , )
                    Exit Property
                End If
                Me.SetField(Me(dt740_622.P51_TerUrbColumn), Value, dt740_622.P51_TerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property P51_UrbCom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_UrbComColumn), dt740_622.P51_UrbComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_UrbComColumn), Value, dt740_622.P51_UrbComColumn.ColumnName)
            End Set
        End Property

        Public Property P51_Foglio() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_FoglioColumn), dt740_622.P51_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_FoglioColumn), Value, dt740_622.P51_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property P51_PartC1() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_PartC1Column), dt740_622.P51_PartC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_PartC1Column), Value, dt740_622.P51_PartC1Column.ColumnName)
            End Set
        End Property

        Public Property P51_PartC2() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_PartC2Column), dt740_622.P51_PartC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_PartC2Column), Value, dt740_622.P51_PartC2Column.ColumnName)
            End Set
        End Property

        Public Property P51_SubAlt() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P51_SubAltColumn), dt740_622.P51_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P51_SubAltColumn), Value, dt740_622.P51_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property P52_NumImm() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.P52_NumImmColumn), dt740_622.P52_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_622.P52_NumImmColumn), Value, dt740_622.P52_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property P52_Condominio() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_CondominioColumn), dt740_622.P52_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_CondominioColumn), Value, dt740_622.P52_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property P52_CodCom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_CodComColumn), dt740_622.P52_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_CodComColumn), Value, dt740_622.P52_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property P52_FlagLoc() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_FlagLocColumn), dt740_622.P52_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_FlagLocColumn), Value, dt740_622.P52_FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property P52_TerUrb() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.P52_TerUrbColumn), dt740_622.P52_TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same check as in P51_TerUrb: only 0, 1 and 2 are written, and any other value
                ' produces the message box and leaves the cell unchanged.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P52_TerUrb della tabella 740_622", Value.ToString), , )
                    Exit Property
                End If
                Me.SetField(Me(dt740_622.P52_TerUrbColumn), Value, dt740_622.P52_TerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property P52_UrbCom() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_UrbComColumn), dt740_622.P52_UrbComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_UrbComColumn), Value, dt740_622.P52_UrbComColumn.ColumnName)
            End Set
        End Property

        Public Property P52_Foglio() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_FoglioColumn), dt740_622.P52_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_FoglioColumn), Value, dt740_622.P52_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property P52_PartC1() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_PartC1Column), dt740_622.P52_PartC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_PartC1Column), Value, dt740_622.P52_PartC1Column.ColumnName)
            End Set
        End Property

        Public Property P52_PartC2() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_PartC2Column), dt740_622.P52_PartC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_PartC2Column), Value, dt740_622.P52_PartC2Column.ColumnName)
            End Set
        End Property

        Public Property P52_SubAlt() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.P52_SubAltColumn), dt740_622.P52_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.P52_SubAltColumn), Value, dt740_622.P52_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property E54_NumImm() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.E54_NumImmColumn), dt740_622.E54_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_622.E54_NumImmColumn), Value, dt740_622.E54_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property E54_Condominio() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_CondominioColumn), dt740_622.E54_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_CondominioColumn), Value, dt740_622.E54_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConData() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_ConDataColumn), dt740_622.E54_ConDataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_ConDataColumn), Value, dt740_622.E54_ConDataColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConSerie() As Int16
            Get
                Return GetFieldShort( _
                        Me(dt740_622.E54_ConSerieColumn), dt740_622.E54_ConSerieColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The same substring test accepts 0 through 7. The values 8 and 10 are rejected,
                ' because "8" is absent and "10" does not occur in "0|1|2|3|4|5|6|7", where every
                ' digit is separated by "|".
                If Not "0|1|2|3|4|5|6|7".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna E54_ConSerie della tabella 740_622", Value.ToString), , )
                    Exit Property
                End If
                Me.SetField(Me(dt740_622.E54_ConSerieColumn), Value, dt740_622.E54_ConSerieColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConNum() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_ConNumColumn), dt740_622.E54_ConNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_ConNumColumn), Value, dt740_622.E54_ConNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConSottoNum() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_ConSottoNumColumn), dt740_622.E54_ConSottoNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_ConSottoNumColumn), Value, dt740_622.E54_ConSottoNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConCodComUffReg() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_ConCodComUffRegColumn), dt740_622.E54_ConCodComUffRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_ConCodComUffRegColumn), Value, dt740_622.E54_ConCodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccCodId() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_AccCodIdColumn), dt740_622.E54_AccCodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_AccCodIdColumn), Value, dt740_622.E54_AccCodIdColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccData() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_AccDataColumn), dt740_622.E54_AccDataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_AccDataColumn), Value, dt740_622.E54_AccDataColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccNum() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_AccNumColumn), dt740_622.E54_AccNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_AccNumColumn), Value, dt740_622.E54_AccNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccCodPro() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.E54_AccCodProColumn), dt740_622.E54_AccCodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.E54_AccCodProColumn), Value, dt740_622.E54_AccCodProColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key column, like the four Chiave columns, so a change that duplicates another row's five
        ''' key values raises ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString( _
                        Me(dt740_622.Sys_NumArcColumn), dt740_622.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_622.Sys_NumArcColumn), Value, dt740_622.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int32 pattern through GetFieldInt. Writing here replaces the number the auto-increment
        ''' generated, and because the column is outside the key, the constraint does not check the
        ''' new value for duplicates.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt( _
                        Me(dt740_622.Sys_IdentityColumn), dt740_622.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_622.Sys_IdentityColumn), Value, dt740_622.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column rejects nulls and has no default, so this property must be set before the row
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt( _
                        Me(dt740_622.Sys_NumDicColumn), dt740_622.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_622.Sys_NumDicColumn), Value, dt740_622.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class

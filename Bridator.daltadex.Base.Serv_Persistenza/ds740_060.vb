Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed DataSet holding the single table 740_060. It is built by InitClass when created in code,
''' or rebuilt from the stored XML schema when deserialized. In both paths dt740_060 must end up
''' pointing at the table held in Tables.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_060
  Inherits DataSetBase


  ''' <summary>
  ''' Cached reference to the typed table, so _740_060 returns it without a lookup by name.
  ''' InitClass sets it when the set is built in code. InitVars sets it again after deserialization
  ''' or Clone, because the table object in Tables is then a different instance. If the field and
  ''' Tables ever disagree, _740_060 hands out a table that is no longer part of this set.
  ''' </summary>
  Private dt740_060 As _740_060DataTable

  ''' <summary>
  ''' Builds the set in code. The DataSetBase constructor runs first, then InitClass adds a freshly
  ''' built table that already has its columns and four-column key. A new set therefore starts with
  ''' exactly one empty 740_060 table.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Called by the runtime's binary serializer to rebuild a set. The table structure comes from the
  ''' "XmlSchema" entry, or from InitClass when that entry is Nothing. The rows come from
  ''' GetSerializationData at the end. Both branches must leave dt740_060 and every column field
  ''' bound before rows are read.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry exists.
    ' The Else branch therefore runs only for an entry stored as Nothing. The Object-to-String
    ' conversion relies on Option Strict Off.
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
    If Not (strSchema Is Nothing) Then
      ' Scratch set used only to parse the schema text. Its tables are copied into Me by name and
      ' by the Merge below, and it is not kept afterwards.
      Dim ds As New DataSet
      ' XmlTextReader over a StringReader parses the schema straight from the string.
      ' ReadXmlSchema builds tables, columns and constraints in ds and reads no rows.
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' The typed table is created empty here, since that constructor copies only the name. Its
      ' columns arrive with the Merge below. When the schema has no "740_060" table, nothing typed
      ' is added and _740_060 later returns Nothing.
      If (Not (ds.Tables("740_060")) Is Nothing) Then Me.Tables.Add(New _740_060DataTable(ds.Tables("740_060")))
      ' Takes the set name stored in the schema. A set serialized under another name keeps that
      ' name rather than the fixed one InitClass would give, since InitClass does not run on this
      ' branch.
      Me.DataSetName = ds.DataSetName
      ' Takes the constraint setting from the deserialized schema instead of the True that
      ' InitClass sets.
      Me.EnforceConstraints = ds.EnforceConstraints
      ' ds was filled from a schema only, so this merge brings structure, not rows.
      ' MissingSchemaAction.Add lets it add the columns the empty typed table lacks.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge, because InitVars looks columns up by name and before the merge
      ' there are none to find.
      Me.InitVars()
    Else
      ' Fallback for an entry stored as Nothing. The table is built in code exactly as by the
      ' public constructor, with dt740_060 and every column field set directly, and
      ' GetSerializationData then reads rows into it.
      Me.InitClass()
    End If
    ' Row data is read only once the schema is in place, so this call stays last.
    Me.GetSerializationData(info, context)

  End Sub


  ''' <summary>
  ''' Rebinds the dt740_060 field and, through the table's own InitVars, every column field to the
  ''' objects now in Tables. It runs after a schema merge or a Clone, when the objects InitClass
  ''' would create are not the ones in use. Friend, so only code in this assembly triggers the
  ''' rebinding.
  ''' </summary>
  Friend Sub InitVars()
    ' Tables(name) returns Nothing when no table has that name, and CType of Nothing is Nothing,
    ' so a missing table raises nothing here. A table named 740_060 that is not a
    ' _740_060DataTable would make this cast throw InvalidCastException.
    Me.dt740_060 = CType(Me.Tables("740_060"), _740_060DataTable)
    ' Guarded so that a set whose schema lacks 740_060 does not fail here.
    If Not (Me.dt740_060 Is Nothing) Then Me.dt740_060.InitVars()
  End Sub
  ''' <summary>
  ''' Builds the set from scratch: name, constraint checking and one typed table. That table's
  ''' constructor runs its own InitClass, so columns and key already exist when the table is added.
  ''' It runs from the public constructor and from the deserializing fallback, never on the merge
  ''' path.
  ''' </summary>
  Private Sub InitClass()

    ' Fixed name, also used as the root element name when the set is written to XML.
    Me.DataSetName = "ds740_060"
    ' With constraints on, the four-column key and the non-null columns are checked as each row is
    ' added.
    Me.EnforceConstraints = True

    ' The field is assigned before Add, so the field and Tables refer to the same instance from
    ' the start and this path needs no InitVars call.
    dt740_060 = New _740_060DataTable
    Me.Tables.Add(dt740_060)
  End Sub

  ''' <summary>
  ''' The table and its columns are built in code by InitClass, so designers do not persist Tables.
  ''' ShouldSerializeRelations does the same for relations, and this set defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function


  ''' <summary>
  ''' Linear search of Tables by runtime type. In the one-table set that InitClass builds,
  ''' GetType(_740_060DataTable) returns that table and any other type returns Nothing. The first
  ''' match wins, so if several tables share a type, the one added earliest is returned.
  ''' </summary>
  Public Function GetTabellaByType(objtype As Type) As DataTableBase
    Dim oDt As DataTable
    ' Tables yields DataTable items, so the loop variable needs no cast and GetType gives each
    ' table's most derived class.
    For Each oDt In Tables
      If oDt.GetType = objtype Then
        ' The match is on the exact runtime type, so a subclass of objtype is not found. The
        ' implicit cast to DataTableBase, allowed by Option Strict Off, throws
        ' InvalidCastException if objtype names a table type outside DataTableBase.
        Return oDt
      End If
    Next oDt
    ' Returned when no table in the set has exactly that type.
    Return Nothing
  End Function
  ''' <summary>
  ''' Returns the cached field, not a lookup, so the result reflects the last InitClass or InitVars.
  ''' It is Nothing only for a set rebuilt from a schema that has no 740_060 table.
  ''' </summary>
  Public ReadOnly Property _740_060() As _740_060DataTable
    Get
      Return Me.dt740_060
    End Get
  End Property

  ''' <summary>
  ''' Copies structure only: table, columns and the key constraint, with no rows. The clone's fields
  ''' need rebinding because its table is a new instance, not the one this set's dt740_060 refers
  ''' to.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_060
    ' The cast holds because DataSet.Clone creates the clone with this set's own runtime type.
    cln = CType(MyBase.Clone, ds740_060)
    ' Rebinds dt740_060 to the table in the clone's own Tables collection, so _740_060 on the
    ' clone returns that table.
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table 740_060, with one field per column, a four-column primary key and typed row
  ''' creation. The dc fields are set by InitClass, or by InitVars for a table rebuilt from a schema
  ''' or cloned.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_060DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One field per column, declared in the order InitClass adds the columns. They are filled in
    ''' two ways: InitClass stores the column objects it creates, while InitVars looks them up by
    ''' name after a merge or clone. Renaming a column therefore means changing InitClass, InitVars
    ''' and its accessor together.
    ''' </summary>
    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    ''' <summary>
    ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom, together with Sys_NumArc near the end of
    ''' the list, make up the table's primary key in that order.
    ''' </summary>
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    ''' <summary>
    ''' Calc_AZ is the only Int16 column. Its row setter accepts just 0 and 1.
    ''' </summary>
    Private dcCalc_AZ As System.Data.DataColumn
    Private dcPassaH As System.Data.DataColumn
    Private dcCodAna As System.Data.DataColumn
    Private dcDatVarAna As System.Data.DataColumn
    Private dcOraVarAna As System.Data.DataColumn
    Private dcDatVarCar As System.Data.DataColumn
    Private dcOraVarCar As System.Data.DataColumn
    Private dcCodFis As System.Data.DataColumn
    Private dcCognome As System.Data.DataColumn
    Private dcNome As System.Data.DataColumn
    Private dcCodifNew As System.Data.DataColumn
    Private dcCodComRes As System.Data.DataColumn
    Private dcComRes As System.Data.DataColumn
    Private dcProRes As System.Data.DataColumn
    Private dcIndRes As System.Data.DataColumn
    Private dcCapRes As System.Data.DataColumn
    Private dcBarCont As System.Data.DataColumn
    Private dcPerdIll As System.Data.DataColumn
    ''' <summary>
    ''' From RedImpIrp onward, most numeric fields refer to Int64 columns. Each is read through
    ''' GetFieldInt64, with an overload that passes a bolNegative flag.
    ''' </summary>
    Private dcRedImpIrp As System.Data.DataColumn
    Private dcQuoRedIrp As System.Data.DataColumn
    Private dcQuoRitIrp As System.Data.DataColumn
    Private dcQuoDiCuiNoUti As System.Data.DataColumn
    Private dcCreImpIrp As System.Data.DataColumn
    Private dcUtiCreLim As System.Data.DataColumn
    Private dcEccImp As System.Data.DataColumn
    Private dcAccVers As System.Data.DataColumn
    Private dcRedImpIrp_Ires As System.Data.DataColumn
    Private dcQuoRedIrp_Ires As System.Data.DataColumn
    Private dcRedMin As System.Data.DataColumn
    Private dcRedMin_Ires As System.Data.DataColumn
    Private dcQuoMin As System.Data.DataColumn
    Private dcQuoMin_Ires As System.Data.DataColumn
    Private dcPerdNoComp As System.Data.DataColumn
    Private dcPerdNoComp_Ires As System.Data.DataColumn
    Private dcQuoPerdNoComp As System.Data.DataColumn
    Private dcQuoPerdNoComp_Ires As System.Data.DataColumn
    ''' <summary>
    ''' Sesso's setter admits a blank, "M", "F", an empty string or Nothing, and no other value.
    ''' </summary>
    Private dcSesso As System.Data.DataColumn
    ''' <summary>
    ''' PerPartCon is the only Decimal column and is read through GetFieldDec rather than
    ''' GetFieldInt64.
    ''' </summary>
    Private dcPerPartCon As System.Data.DataColumn
    Private dcQuoACE As System.Data.DataColumn
    Private dcTelefono As System.Data.DataColumn
    Private dcCodComN As System.Data.DataColumn
    Private dcComNas As System.Data.DataColumn
    Private dcProNas As System.Data.DataColumn
    Private dcDatNas As System.Data.DataColumn
    Private dcCodComD As System.Data.DataColumn
    Private dcComDom As System.Data.DataColumn
    Private dcProDom As System.Data.DataColumn
    Private dcIndDom As System.Data.DataColumn
    Private dcCapDom As System.Data.DataColumn
    Private dcReddEseZFU As System.Data.DataColumn
    Private dcQuoEseZFU As System.Data.DataColumn
    Private dcImpContrEst As System.Data.DataColumn
    ''' <summary>
    ''' Sys_NumArc is the fourth and last key column and is limited to three characters.
    ''' </summary>
    Private dcSys_NumArc As System.Data.DataColumn
    ''' <summary>
    ''' Sys_Identity is numbered automatically per table instance and is not part of the key.
    ''' </summary>
    Private dcSys_Identity As System.Data.DataColumn
    ''' <summary>
    ''' Sys_NumDic is an Int32 the caller must set, because the column rejects DBNull.
    ''' </summary>
    Private dcSys_NumDic As System.Data.DataColumn

    ''' <summary>
    ''' Builds every column and the key through InitClass, then assigns the DataTableBase settings.
    ''' Friend, so tables built this way come from code in this assembly such as
    ''' ds740_060.InitClass.
    ''' </summary>
    Friend Sub New()
      ' The name "740_060" must match the name the DataSet looks up in InitVars and in the
      ' deserializing constructor.
      MyBase.new("740_060")
      ' Runs before the property assignments. None of those assignments depends on the columns
      ' existing.
      InitClass()
      ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are DataTableBase
      ' properties. This class only assigns them and never reads them back.
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Copies only the table name: no columns and no key constraint are created. The table is
    ''' usable only after a schema merge followed by InitVars. The settings below must stay
    ''' identical to those in the parameterless constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' Takes only the name from table and ignores its columns, rows and extended properties. The
      ' deserializing constructor of ds740_060 calls it with the table parsed from the stored
      ' schema.
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Called by ds740_060.InitVars after a schema merge and by Clone. Each lookup uses the column
    ''' name exactly as InitClass writes it, so the two lists must name the same columns.
    ''' </summary>
    Friend Sub InitVars()
      ' Columns(name) returns Nothing for a name not in the table. A column missing from a merged
      ' schema therefore leaves its field Nothing, and the matching row property fails on first
      ' use.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalc_AZ = MyBase.Columns("Calc_AZ")
      dcPassaH = MyBase.Columns("PassaH")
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
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the columns in declaration order, which fixes their ordinal positions. ItemArray and
    ''' Columns(index) follow this order, so inserting a column shifts every later position. It then
    ''' adds the four-column key. It runs only from the parameterless constructor.
    ''' </summary>
    Private Sub InitClass()
      ' The arguments are name, type, expression and mapping. Nothing means no expression, so the
      ' column stores values instead of computing them. MappingType.Element writes each value as a
      ' child element when the table is saved to XML.
      dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is the widest string each column holds. ADO.NET rejects a longer string when it
      ' is stored in the column rather than shortening it.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' The key parts are narrow: 4 characters here, 3 for ChiavePadreCustom, ChiaveCustom and
      ' Sys_NumArc. For example, a five-character ChiavePadreDic is rejected when stored, before
      ' any key comparison takes place.
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is metadata only. The key actually enforced is the constraint
      ' added at the end of InitClass.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      ' No MaxLength is set, since MaxLength only limits string columns. The allowed values 0 and
      ' 1 are enforced by the row setter, not by the column.
      dcCalc_AZ = New System.Data.DataColumn("Calc_AZ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalc_AZ)
      dcPassaH = New System.Data.DataColumn("PassaH", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPassaH.MaxLength = 1
      MyBase.Columns.Add(dcPassaH)
      dcCodAna = New System.Data.DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAna.MaxLength = 12
      MyBase.Columns.Add(dcCodAna)
      dcDatVarAna = New System.Data.DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarAna.MaxLength = 8
      MyBase.Columns.Add(dcDatVarAna)
      dcOraVarAna = New System.Data.DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarAna.MaxLength = 6
      MyBase.Columns.Add(dcOraVarAna)
      dcDatVarCar = New System.Data.DataColumn("DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarCar.MaxLength = 8
      MyBase.Columns.Add(dcDatVarCar)
      dcOraVarCar = New System.Data.DataColumn("OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarCar.MaxLength = 6
      MyBase.Columns.Add(dcOraVarCar)
      dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A value of up to 16 characters is stored as given. A shorter value is not padded to 16.
      dcCodFis.MaxLength = 16
      MyBase.Columns.Add(dcCodFis)
      dcCognome = New System.Data.DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCognome.MaxLength = 20
      MyBase.Columns.Add(dcCognome)
      dcNome = New System.Data.DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNome.MaxLength = 18
      MyBase.Columns.Add(dcNome)
      dcCodifNew = New System.Data.DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodifNew.MaxLength = 6
      MyBase.Columns.Add(dcCodifNew)
      dcCodComRes = New System.Data.DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComRes.MaxLength = 4
      MyBase.Columns.Add(dcCodComRes)
      ' Similar columns have different widths, for example ComRes 18 and ComDom 20. A 19- or
      ' 20-character value copied from ComDom into ComRes is therefore rejected.
      dcComRes = New System.Data.DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComRes.MaxLength = 18
      MyBase.Columns.Add(dcComRes)
      dcProRes = New System.Data.DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProRes.MaxLength = 2
      MyBase.Columns.Add(dcProRes)
      dcIndRes = New System.Data.DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndRes.MaxLength = 20
      MyBase.Columns.Add(dcIndRes)
      dcCapRes = New System.Data.DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCapRes.MaxLength = 5
      MyBase.Columns.Add(dcCapRes)
      dcBarCont = New System.Data.DataColumn("BarCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcBarCont.MaxLength = 1
      MyBase.Columns.Add(dcBarCont)
      dcPerdIll = New System.Data.DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPerdIll.MaxLength = 1
      MyBase.Columns.Add(dcPerdIll)
      ' The Int64 columns here and below have no AllowDBNull or default setting, so a new row
      ' holds DBNull in them until a value is written.
      dcRedImpIrp = New System.Data.DataColumn("RedImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedImpIrp)
      dcQuoRedIrp = New System.Data.DataColumn("QuoRedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoRedIrp)
      dcQuoRitIrp = New System.Data.DataColumn("QuoRitIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoRitIrp)
      dcQuoDiCuiNoUti = New System.Data.DataColumn("QuoDiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoDiCuiNoUti)
      dcCreImpIrp = New System.Data.DataColumn("CreImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCreImpIrp)
      dcUtiCreLim = New System.Data.DataColumn("UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcUtiCreLim)
      dcEccImp = New System.Data.DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccImp)
      dcAccVers = New System.Data.DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAccVers)
      dcRedImpIrp_Ires = New System.Data.DataColumn("RedImpIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedImpIrp_Ires)
      dcQuoRedIrp_Ires = New System.Data.DataColumn("QuoRedIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoRedIrp_Ires)
      dcRedMin = New System.Data.DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedMin)
      dcRedMin_Ires = New System.Data.DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedMin_Ires)
      dcQuoMin = New System.Data.DataColumn("QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoMin)
      dcQuoMin_Ires = New System.Data.DataColumn("QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoMin_Ires)
      dcPerdNoComp = New System.Data.DataColumn("PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPerdNoComp)
      dcPerdNoComp_Ires = New System.Data.DataColumn("PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPerdNoComp_Ires)
      dcQuoPerdNoComp = New System.Data.DataColumn("QuoPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoPerdNoComp)
      dcQuoPerdNoComp_Ires = New System.Data.DataColumn("QuoPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoPerdNoComp_Ires)
      dcSesso = New System.Data.DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSesso.MaxLength = 1
      MyBase.Columns.Add(dcSesso)
      ' No precision or scale is set, so the column keeps any Decimal exactly as it is written.
      dcPerPartCon = New System.Data.DataColumn("PerPartCon", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPerPartCon)
      dcQuoACE = New System.Data.DataColumn("QuoACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoACE)
      dcTelefono = New System.Data.DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTelefono.MaxLength = 14
      MyBase.Columns.Add(dcTelefono)
      dcCodComN = New System.Data.DataColumn("CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComN.MaxLength = 4
      MyBase.Columns.Add(dcCodComN)
      dcComNas = New System.Data.DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComNas.MaxLength = 18
      MyBase.Columns.Add(dcComNas)
      dcProNas = New System.Data.DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProNas.MaxLength = 2
      MyBase.Columns.Add(dcProNas)
      dcDatNas = New System.Data.DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatNas.MaxLength = 8
      MyBase.Columns.Add(dcDatNas)
      dcCodComD = New System.Data.DataColumn("CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComD.MaxLength = 4
      MyBase.Columns.Add(dcCodComD)
      dcComDom = New System.Data.DataColumn("ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComDom.MaxLength = 20
      MyBase.Columns.Add(dcComDom)
      dcProDom = New System.Data.DataColumn("ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProDom.MaxLength = 2
      MyBase.Columns.Add(dcProDom)
      dcIndDom = New System.Data.DataColumn("IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndDom.MaxLength = 20
      MyBase.Columns.Add(dcIndDom)
      dcCapDom = New System.Data.DataColumn("CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCapDom.MaxLength = 5
      MyBase.Columns.Add(dcCapDom)
      dcReddEseZFU = New System.Data.DataColumn("ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddEseZFU)
      dcQuoEseZFU = New System.Data.DataColumn("QuoEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuoEseZFU)
      dcImpContrEst = New System.Data.DataColumn("ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpContrEst)
      ' The three-character limit applies to every key value, so FindByKey can only match strings
      ' of at most three characters in this position.
      dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' AllowDBNull False is met by AutoIncrement, which gives the cell a number as soon as NewRow
      ' builds the row. The caller never has to set it.
      dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Values are generated per table instance when a row is created, starting at 1 and rising by
      ' 1. Sys_Identity is not part of the key, so it plays no part in uniqueness.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default, so it must be set before the row is added, or adding fails with
      ' NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      ' The last argument True makes these four columns the table's PrimaryKey, which FindByKey
      ' depends on. ADO.NET then disallows nulls in them. With EnforceConstraints on, adding a
      ' second row with the same four values throws ConstraintException. Sys_NumArc belongs to the
      ' key although it carries no "PK" extended property.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_060", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' Each ...Column property returns the cached field. After a merge it is right only once
    ''' InitVars has run. The row accessors read these properties on every get and set, so a Nothing
    ''' field fails there first.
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
    ''' First of the four key columns, in the order FindByKey expects its arguments.
    ''' </summary>
    Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
      Get
        Return dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
      Get
        Return dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    ''' <summary>
    ''' The Int16 column behind Calc_AZ.
    ''' </summary>
    Public ReadOnly Property Calc_AZColumn() As System.Data.DataColumn
      Get
        Return dcCalc_AZ
      End Get
    End Property

    Public ReadOnly Property PassaHColumn() As System.Data.DataColumn
      Get
        Return dcPassaH
      End Get
    End Property

    Public ReadOnly Property CodAnaColumn() As System.Data.DataColumn
      Get
        Return dcCodAna
      End Get
    End Property

    Public ReadOnly Property DatVarAnaColumn() As System.Data.DataColumn
      Get
        Return dcDatVarAna
      End Get
    End Property

    Public ReadOnly Property OraVarAnaColumn() As System.Data.DataColumn
      Get
        Return dcOraVarAna
      End Get
    End Property

    Public ReadOnly Property DatVarCarColumn() As System.Data.DataColumn
      Get
        Return dcDatVarCar
      End Get
    End Property

    Public ReadOnly Property OraVarCarColumn() As System.Data.DataColumn
      Get
        Return dcOraVarCar
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
      Get
        Return dcCodFis
      End Get
    End Property

    Public ReadOnly Property CognomeColumn() As System.Data.DataColumn
      Get
        Return dcCognome
      End Get
    End Property

    Public ReadOnly Property NomeColumn() As System.Data.DataColumn
      Get
        Return dcNome
      End Get
    End Property

    Public ReadOnly Property CodifNewColumn() As System.Data.DataColumn
      Get
        Return dcCodifNew
      End Get
    End Property

    Public ReadOnly Property CodComResColumn() As System.Data.DataColumn
      Get
        Return dcCodComRes
      End Get
    End Property

    Public ReadOnly Property ComResColumn() As System.Data.DataColumn
      Get
        Return dcComRes
      End Get
    End Property

    Public ReadOnly Property ProResColumn() As System.Data.DataColumn
      Get
        Return dcProRes
      End Get
    End Property

    Public ReadOnly Property IndResColumn() As System.Data.DataColumn
      Get
        Return dcIndRes
      End Get
    End Property

    Public ReadOnly Property CapResColumn() As System.Data.DataColumn
      Get
        Return dcCapRes
      End Get
    End Property

    Public ReadOnly Property BarContColumn() As System.Data.DataColumn
      Get
        Return dcBarCont
      End Get
    End Property

    Public ReadOnly Property PerdIllColumn() As System.Data.DataColumn
      Get
        Return dcPerdIll
      End Get
    End Property

    ''' <summary>
    ''' Int64 column. It is the target of both the read-write RedImpIrp property and its bolNegative
    ''' overload.
    ''' </summary>
    Public ReadOnly Property RedImpIrpColumn() As System.Data.DataColumn
      Get
        Return dcRedImpIrp
      End Get
    End Property

    Public ReadOnly Property QuoRedIrpColumn() As System.Data.DataColumn
      Get
        Return dcQuoRedIrp
      End Get
    End Property

    Public ReadOnly Property QuoRitIrpColumn() As System.Data.DataColumn
      Get
        Return dcQuoRitIrp
      End Get
    End Property

    Public ReadOnly Property QuoDiCuiNoUtiColumn() As System.Data.DataColumn
      Get
        Return dcQuoDiCuiNoUti
      End Get
    End Property

    Public ReadOnly Property CreImpIrpColumn() As System.Data.DataColumn
      Get
        Return dcCreImpIrp
      End Get
    End Property

    Public ReadOnly Property UtiCreLimColumn() As System.Data.DataColumn
      Get
        Return dcUtiCreLim
      End Get
    End Property

    Public ReadOnly Property EccImpColumn() As System.Data.DataColumn
      Get
        Return dcEccImp
      End Get
    End Property

    Public ReadOnly Property AccVersColumn() As System.Data.DataColumn
      Get
        Return dcAccVers
      End Get
    End Property

    Public ReadOnly Property RedImpIrp_IresColumn() As System.Data.DataColumn
      Get
        Return dcRedImpIrp_Ires
      End Get
    End Property

    Public ReadOnly Property QuoRedIrp_IresColumn() As System.Data.DataColumn
      Get
        Return dcQuoRedIrp_Ires
      End Get
    End Property

    Public ReadOnly Property RedMinColumn() As System.Data.DataColumn
      Get
        Return dcRedMin
      End Get
    End Property

    Public ReadOnly Property RedMin_IresColumn() As System.Data.DataColumn
      Get
        Return dcRedMin_Ires
      End Get
    End Property

    Public ReadOnly Property QuoMinColumn() As System.Data.DataColumn
      Get
        Return dcQuoMin
      End Get
    End Property

    Public ReadOnly Property QuoMin_IresColumn() As System.Data.DataColumn
      Get
        Return dcQuoMin_Ires
      End Get
    End Property

    Public ReadOnly Property PerdNoCompColumn() As System.Data.DataColumn
      Get
        Return dcPerdNoComp
      End Get
    End Property

    Public ReadOnly Property PerdNoComp_IresColumn() As System.Data.DataColumn
      Get
        Return dcPerdNoComp_Ires
      End Get
    End Property

    Public ReadOnly Property QuoPerdNoCompColumn() As System.Data.DataColumn
      Get
        Return dcQuoPerdNoComp
      End Get
    End Property

    Public ReadOnly Property QuoPerdNoComp_IresColumn() As System.Data.DataColumn
      Get
        Return dcQuoPerdNoComp_Ires
      End Get
    End Property

    Public ReadOnly Property SessoColumn() As System.Data.DataColumn
      Get
        Return dcSesso
      End Get
    End Property

    ''' <summary>
    ''' Decimal column behind PerPartCon and its bolNegative overload.
    ''' </summary>
    Public ReadOnly Property PerPartConColumn() As System.Data.DataColumn
      Get
        Return dcPerPartCon
      End Get
    End Property

    Public ReadOnly Property QuoACEColumn() As System.Data.DataColumn
      Get
        Return dcQuoACE
      End Get
    End Property

    Public ReadOnly Property TelefonoColumn() As System.Data.DataColumn
      Get
        Return dcTelefono
      End Get
    End Property

    Public ReadOnly Property CodComNColumn() As System.Data.DataColumn
      Get
        Return dcCodComN
      End Get
    End Property

    Public ReadOnly Property ComNasColumn() As System.Data.DataColumn
      Get
        Return dcComNas
      End Get
    End Property

    Public ReadOnly Property ProNasColumn() As System.Data.DataColumn
      Get
        Return dcProNas
      End Get
    End Property

    Public ReadOnly Property DatNasColumn() As System.Data.DataColumn
      Get
        Return dcDatNas
      End Get
    End Property

    Public ReadOnly Property CodComDColumn() As System.Data.DataColumn
      Get
        Return dcCodComD
      End Get
    End Property

    Public ReadOnly Property ComDomColumn() As System.Data.DataColumn
      Get
        Return dcComDom
      End Get
    End Property

    Public ReadOnly Property ProDomColumn() As System.Data.DataColumn
      Get
        Return dcProDom
      End Get
    End Property

    Public ReadOnly Property IndDomColumn() As System.Data.DataColumn
      Get
        Return dcIndDom
      End Get
    End Property

    Public ReadOnly Property CapDomColumn() As System.Data.DataColumn
      Get
        Return dcCapDom
      End Get
    End Property

    Public ReadOnly Property ReddEseZFUColumn() As System.Data.DataColumn
      Get
        Return dcReddEseZFU
      End Get
    End Property

    Public ReadOnly Property QuoEseZFUColumn() As System.Data.DataColumn
      Get
        Return dcQuoEseZFU
      End Get
    End Property

    Public ReadOnly Property ImpContrEstColumn() As System.Data.DataColumn
      Get
        Return dcImpContrEst
      End Get
    End Property

    ''' <summary>
    ''' Fourth key column, the last argument of FindByKey.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    ''' <summary>
    ''' Auto-numbered Int32 column. It has no unique constraint, so it is not used to find rows.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    ''' <summary>
    ''' Int32 column that rejects DBNull and has no default value.
    ''' </summary>
    Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property


    ''' <summary>
    ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted. It
    ''' does not count detached rows from New_740_060Row that have not yet been added.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' A row returned here can be in the Deleted state. Reading its current values then throws
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_060Row
      Get
        ' Index is zero-based. A value outside 0 to Count-1 throws IndexOutOfRangeException.
        Return CType(Me.Rows(index), _740_060Row)
      End Get
    End Property


    ''' <summary>
    ''' Copies columns and the key constraint, with no rows. The cast relies on DataTable.Clone
    ''' creating the copy with this table's runtime type.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_060DataTable
      cln = CType(MyBase.Clone, _740_060DataTable)
      ' Rebinds the column fields by name to the columns of the cloned table.
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The new row is Detached. It already has a Sys_Identity number but stays outside Rows, so
    ''' Count is unchanged until Add_740_060Row.
    ''' </summary>
    Public Function New_740_060Row() As _740_060Row
      ' The cast holds because NewRowFromBuilder builds every row of this table as a _740_060Row.
      Return CType(Me.NewRow, _740_060Row)
    End Function

    Public Sub Remove_740_060Row(ByVal row As _740_060Row)
      ' Rows.Remove detaches the row outright and leaves no row in the Deleted state for change
      ' tracking. DataRow.Delete keeps that state.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_060Row(ByVal row As _740_060Row)
      ' The row must come from this table's New_740_060Row, since a row built by another table
      ' throws ArgumentException. Duplicate or null key values throw when the row is added.
      Me.Rows.Add(row)
    End Sub


    ''' <summary>
    ''' The enumeration includes Deleted rows. Adding or removing rows during a For Each over the
    ''' table makes the enumerator throw InvalidOperationException.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields rows as Object, so each item needs a cast to _740_060Row.
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Makes NewRow, Merge and deserialization produce typed rows. The row constructor and every
      ' cast to _740_060Row rely on it.
      Return New _740_060Row(builder)
    End Function

    ''' <summary>
    ''' Names the row class that DataTable uses when it builds typed row arrays, for example for
    ''' Select. It must match the class NewRowFromBuilder creates.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_060Row)
    End Function

    ''' <summary>
    ''' Comparison follows the table's CaseSensitive setting, which is off by default. With that
    ''' default, "ab" and "AB" match the same key part, and the unique constraint treats them as
    ''' equal too.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_060Row
      ' Rows.Find matches values in PrimaryKey column order, so the argument order here must
      ' follow the constraint in InitClass. It returns Nothing when no row matches. A table
      ' without a primary key makes Find throw MissingPrimaryKeyException.
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_060Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row for 740_060. Getters and setters go through DataRowBase helpers by column name. Only
  ''' Calc_AZ and Sesso check the value before storing it.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_060Row
    Inherits DataRowBase


    ''' <summary>
    ''' The owning table, cached once in the constructor so that accessors avoid a cast on every
    ''' call. Every property below reads its column objects through this reference.
    ''' </summary>
    Private dt740_060 As _740_060DataTable


    ''' <summary>
    ''' Friend: rows come from NewRowFromBuilder inside the table, not from code outside the
    ''' assembly.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the owning table so the property accessors reach its column fields. The builder
      ' always comes from a _740_060DataTable because of NewRowFromBuilder.
      Me.dt740_060 = CType(Me.Table, _740_060DataTable)
    End Sub

    ''' <summary>
    ''' Pattern for every property below. The getter passes the current cell value, reached through
    ''' the cached table's column, and the column name to a DataRowBase Get helper. The setter
    ''' passes the current value, the new value and the name to SetField. How DBNull is read or
    ''' written is up to those helpers.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.FLAGColumn), Me.dt740_060.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.FLAGColumn), Value, Me.dt740_060.FLAGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' One of the narrow text fields: the column limits it to 6 characters, while OraVar just below
    ''' allows 4.
    ''' </summary>
    Public Property DatVar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.DatVarColumn), Me.dt740_060.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.DatVarColumn), Value, Me.dt740_060.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.OraVarColumn), Me.dt740_060.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.OraVarColumn), Value, Me.dt740_060.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.FlagEditColumn), Me.dt740_060.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.FlagEditColumn), Value, Me.dt740_060.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Key part. Changing it on a row already in the table re-checks the unique constraint at once
    ''' while constraints are enforced, so a value that repeats another row's full key throws
    ''' ConstraintException.
    ''' </summary>
    Public Property ChiavePadreDic() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ChiavePadreDicColumn), Me.dt740_060.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ChiavePadreDicColumn), Value, Me.dt740_060.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Second key part, limited to 3 characters. Writes to an added row are checked for key
    ''' uniqueness just like ChiavePadreDic.
    ''' </summary>
    Public Property ChiavePadreCustom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ChiavePadreCustomColumn), Me.dt740_060.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ChiavePadreCustomColumn), Value, Me.dt740_060.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Third key part, with the same 3-character limit and the same uniqueness check as the other
    ''' key parts.
    ''' </summary>
    Public Property ChiaveCustom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ChiaveCustomColumn), Me.dt740_060.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ChiaveCustomColumn), Value, Me.dt740_060.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read through GetFieldShort. The setter below is one of only two in this class that validate
    ''' before storing.
    ''' </summary>
    Public Property Calc_AZ() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_060.Calc_AZColumn), Me.dt740_060.Calc_AZColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Value.ToString of a Short never has leading zeros or a pipe, so only 0 and 1 are found
        ' in "0|1". For example, 10 gives "10", which is not a substring.
        If Not "0|1".Contains(Value.ToString) Then
          ' As in Sesso, a rejected value leaves the column unchanged and raises no exception.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_AZ della tabella 740_060", Value.ToString))
        Else
          MyBase.SetField(MyBase.Item(Me.dt740_060.Calc_AZColumn), Value, Me.dt740_060.Calc_AZColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Single-character column with no list of allowed values, unlike Sesso. Any one-character
    ''' string reaches SetField.
    ''' </summary>
    Public Property PassaH() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.PassaHColumn), Me.dt740_060.PassaHColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.PassaHColumn), Value, Me.dt740_060.PassaHColumn.ColumnName)
      End Set
    End Property

    Public Property CodAna() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodAnaColumn), Me.dt740_060.CodAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodAnaColumn), Value, Me.dt740_060.CodAnaColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarAna() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.DatVarAnaColumn), Me.dt740_060.DatVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.DatVarAnaColumn), Value, Me.dt740_060.DatVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarAna() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.OraVarAnaColumn), Me.dt740_060.OraVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.OraVarAnaColumn), Value, Me.dt740_060.OraVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarCar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.DatVarCarColumn), Me.dt740_060.DatVarCarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.DatVarCarColumn), Value, Me.dt740_060.DatVarCarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarCar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.OraVarCarColumn), Me.dt740_060.OraVarCarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.OraVarCarColumn), Value, Me.dt740_060.OraVarCarColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Up to 16 characters. No format check happens here, so any string of that length or shorter
    ''' is passed on.
    ''' </summary>
    Public Property CodFis() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodFisColumn), Me.dt740_060.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodFisColumn), Value, Me.dt740_060.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Cognome() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CognomeColumn), Me.dt740_060.CognomeColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CognomeColumn), Value, Me.dt740_060.CognomeColumn.ColumnName)
      End Set
    End Property

    Public Property Nome() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.NomeColumn), Me.dt740_060.NomeColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.NomeColumn), Value, Me.dt740_060.NomeColumn.ColumnName)
      End Set
    End Property

    Public Property CodifNew() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodifNewColumn), Me.dt740_060.CodifNewColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodifNewColumn), Value, Me.dt740_060.CodifNewColumn.ColumnName)
      End Set
    End Property

    Public Property CodComRes() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodComResColumn), Me.dt740_060.CodComResColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodComResColumn), Value, Me.dt740_060.CodComResColumn.ColumnName)
      End Set
    End Property

    Public Property ComRes() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ComResColumn), Me.dt740_060.ComResColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ComResColumn), Value, Me.dt740_060.ComResColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Two-character column. ProNas and ProDom have the same width, so values copy between them
    ''' without hitting the limit.
    ''' </summary>
    Public Property ProRes() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ProResColumn), Me.dt740_060.ProResColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ProResColumn), Value, Me.dt740_060.ProResColumn.ColumnName)
      End Set
    End Property

    Public Property IndRes() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.IndResColumn), Me.dt740_060.IndResColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.IndResColumn), Value, Me.dt740_060.IndResColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Five-character column, the same width as CapDom.
    ''' </summary>
    Public Property CapRes() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CapResColumn), Me.dt740_060.CapResColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CapResColumn), Value, Me.dt740_060.CapResColumn.ColumnName)
      End Set
    End Property

    Public Property BarCont() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.BarContColumn), Me.dt740_060.BarContColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.BarContColumn), Value, Me.dt740_060.BarContColumn.ColumnName)
      End Set
    End Property

    Public Property PerdIll() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.PerdIllColumn), Me.dt740_060.PerdIllColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.PerdIllColumn), Value, Me.dt740_060.PerdIllColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter always passes False. The setter takes a non-nullable Int64, so it cannot write
    ''' DBNull. Clearing the cell needs the DataRow indexer with DBNull.Value.
    ''' </summary>
    Public Property RedImpIrp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedImpIrpColumn), Me.dt740_060.RedImpIrpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.RedImpIrpColumn), Value, Me.dt740_060.RedImpIrpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same read as RedImpIrp() but with the caller's bolNegative, since the plain property always
    ''' passes False. Every Int64 field and PerPartCon follow this pair pattern.
    ''' </summary>
    Public ReadOnly Property RedImpIrp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedImpIrpColumn), Me.dt740_060.RedImpIrpColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 read-write property paired with a bolNegative overload. Like every Int64 setter here,
    ''' it never writes DBNull.
    ''' </summary>
    Public Property QuoRedIrp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRedIrpColumn), Me.dt740_060.QuoRedIrpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoRedIrpColumn), Value, Me.dt740_060.QuoRedIrpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoRedIrp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRedIrpColumn), Me.dt740_060.QuoRedIrpColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same Int64 pattern. Any Int64 value is accepted, since neither the setter nor the column
    ''' sets a range.
    ''' </summary>
    Public Property QuoRitIrp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRitIrpColumn), Me.dt740_060.QuoRitIrpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoRitIrpColumn), Value, Me.dt740_060.QuoRitIrpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoRitIrp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRitIrpColumn), Me.dt740_060.QuoRitIrpColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair with no range check in the setter or on the column.
    ''' </summary>
    Public Property QuoDiCuiNoUti() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoDiCuiNoUtiColumn), Me.dt740_060.QuoDiCuiNoUtiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoDiCuiNoUtiColumn), Value, Me.dt740_060.QuoDiCuiNoUtiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoDiCuiNoUti(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoDiCuiNoUtiColumn), Me.dt740_060.QuoDiCuiNoUtiColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. The read-only overload shares its name but differs by its Boolean parameter, so
    ''' a call with an argument cannot reach the setter.
    ''' </summary>
    Public Property CreImpIrp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.CreImpIrpColumn), Me.dt740_060.CreImpIrpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CreImpIrpColumn), Value, Me.dt740_060.CreImpIrpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreImpIrp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.CreImpIrpColumn), Me.dt740_060.CreImpIrpColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. A new row reads whatever GetFieldInt64 returns for DBNull until a value is
    ''' written.
    ''' </summary>
    Public Property UtiCreLim() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.UtiCreLimColumn), Me.dt740_060.UtiCreLimColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.UtiCreLimColumn), Value, Me.dt740_060.UtiCreLimColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.UtiCreLimColumn), Me.dt740_060.UtiCreLimColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair with the same getter and setter shape as RedImpIrp.
    ''' </summary>
    Public Property EccImp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.EccImpColumn), Me.dt740_060.EccImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.EccImpColumn), Value, Me.dt740_060.EccImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.EccImpColumn), Me.dt740_060.EccImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. Writes go straight to SetField without validation.
    ''' </summary>
    Public Property AccVers() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.AccVersColumn), Me.dt740_060.AccVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.AccVersColumn), Value, Me.dt740_060.AccVersColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.AccVersColumn), Me.dt740_060.AccVersColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair for one of the _Ires columns. Each of these shares the pattern of its counterpart
    ''' without the suffix.
    ''' </summary>
    Public Property RedImpIrp_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedImpIrp_IresColumn), Me.dt740_060.RedImpIrp_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.RedImpIrp_IresColumn), Value, Me.dt740_060.RedImpIrp_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RedImpIrp_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedImpIrp_IresColumn), Me.dt740_060.RedImpIrp_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. There is no rule in this class tying it to QuoRedIrp; each value is stored on
    ''' its own.
    ''' </summary>
    Public Property QuoRedIrp_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRedIrp_IresColumn), Me.dt740_060.QuoRedIrp_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoRedIrp_IresColumn), Value, Me.dt740_060.QuoRedIrp_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoRedIrp_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoRedIrp_IresColumn), Me.dt740_060.QuoRedIrp_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair, read through GetFieldInt64.
    ''' </summary>
    Public Property RedMin() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedMinColumn), Me.dt740_060.RedMinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.RedMinColumn), Value, Me.dt740_060.RedMinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedMinColumn), Me.dt740_060.RedMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair with the same pattern as RedMin.
    ''' </summary>
    Public Property RedMin_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedMin_IresColumn), Me.dt740_060.RedMin_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.RedMin_IresColumn), Value, Me.dt740_060.RedMin_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.RedMin_IresColumn), Me.dt740_060.RedMin_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. The setter does no validation.
    ''' </summary>
    Public Property QuoMin() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoMinColumn), Me.dt740_060.QuoMinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoMinColumn), Value, Me.dt740_060.QuoMinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoMin(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoMinColumn), Me.dt740_060.QuoMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. This class neither computes nor checks it against QuoMin.
    ''' </summary>
    Public Property QuoMin_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoMin_IresColumn), Me.dt740_060.QuoMin_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoMin_IresColumn), Value, Me.dt740_060.QuoMin_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoMin_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoMin_IresColumn), Me.dt740_060.QuoMin_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair. Any Int64 passes to SetField.
    ''' </summary>
    Public Property PerdNoComp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.PerdNoCompColumn), Me.dt740_060.PerdNoCompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.PerdNoCompColumn), Value, Me.dt740_060.PerdNoCompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PerdNoComp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.PerdNoCompColumn), Me.dt740_060.PerdNoCompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair with the same pattern as PerdNoComp.
    ''' </summary>
    Public Property PerdNoComp_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.PerdNoComp_IresColumn), Me.dt740_060.PerdNoComp_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.PerdNoComp_IresColumn), Value, Me.dt740_060.PerdNoComp_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PerdNoComp_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.PerdNoComp_IresColumn), Me.dt740_060.PerdNoComp_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair, read through GetFieldInt64 with False by default.
    ''' </summary>
    Public Property QuoPerdNoComp() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoPerdNoCompColumn), Me.dt740_060.QuoPerdNoCompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoPerdNoCompColumn), Value, Me.dt740_060.QuoPerdNoCompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoPerdNoComp(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoPerdNoCompColumn), Me.dt740_060.QuoPerdNoCompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair, the last of the _Ires group.
    ''' </summary>
    Public Property QuoPerdNoComp_Ires() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoPerdNoComp_IresColumn), Me.dt740_060.QuoPerdNoComp_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoPerdNoComp_IresColumn), Value, Me.dt740_060.QuoPerdNoComp_IresColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoPerdNoComp_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoPerdNoComp_IresColumn), Me.dt740_060.QuoPerdNoComp_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Read through GetFieldString like the other text fields. Only its setter differs.
    ''' </summary>
    Public Property Sesso() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.SessoColumn), Me.dt740_060.SessoColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        ' The test is a case-sensitive match of the whole value against the entries of " |M|F".
        ' A blank, "M" and "F" pass, while "m", "f" or "M|F" are rejected. "" and Nothing skip
        ' the test and are stored, so Nothing clears the column.
        If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
          ' A rejected value only raises a message box. The stored value stays as it was and the
          ' setter returns normally, so the caller gets no exception to react to.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_060", Value.ToString))
        Else
          MyBase.SetField(MyBase.Item(Me.dt740_060.SessoColumn), Value, Me.dt740_060.SessoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Decimal counterpart of the Int64 pattern: GetFieldDec with False here, or the caller's flag
    ''' in the overload below.
    ''' </summary>
    Public Property PerPartCon() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_060.PerPartConColumn), Me.dt740_060.PerPartConColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_060.PerPartConColumn), Value, Me.dt740_060.PerPartConColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload. It cannot be assigned, so writes always go through the parameterless
    ''' property.
    ''' </summary>
    Public ReadOnly Property PerPartCon(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_060.PerPartConColumn), Me.dt740_060.PerPartConColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair, placed between the two string columns Sesso and Telefono.
    ''' </summary>
    Public Property QuoACE() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoACEColumn), Me.dt740_060.QuoACEColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoACEColumn), Value, Me.dt740_060.QuoACEColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoACE(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoACEColumn), Me.dt740_060.QuoACEColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Up to 14 characters. No character check happens here, so any string of that length is passed
    ''' on.
    ''' </summary>
    Public Property Telefono() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.TelefonoColumn), Me.dt740_060.TelefonoColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.TelefonoColumn), Value, Me.dt740_060.TelefonoColumn.ColumnName)
      End Set
    End Property

    Public Property CodComN() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodComNColumn), Me.dt740_060.CodComNColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodComNColumn), Value, Me.dt740_060.CodComNColumn.ColumnName)
      End Set
    End Property

    Public Property ComNas() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ComNasColumn), Me.dt740_060.ComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ComNasColumn), Value, Me.dt740_060.ComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ProNas() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ProNasColumn), Me.dt740_060.ProNasColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ProNasColumn), Value, Me.dt740_060.ProNasColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' String column of at most 8 characters. It is not a date type, so no date parsing or
    ''' validation happens on read or write.
    ''' </summary>
    Public Property DatNas() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.DatNasColumn), Me.dt740_060.DatNasColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.DatNasColumn), Value, Me.dt740_060.DatNasColumn.ColumnName)
      End Set
    End Property

    Public Property CodComD() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CodComDColumn), Me.dt740_060.CodComDColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CodComDColumn), Value, Me.dt740_060.CodComDColumn.ColumnName)
      End Set
    End Property

    Public Property ComDom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ComDomColumn), Me.dt740_060.ComDomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ComDomColumn), Value, Me.dt740_060.ComDomColumn.ColumnName)
      End Set
    End Property

    Public Property ProDom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.ProDomColumn), Me.dt740_060.ProDomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ProDomColumn), Value, Me.dt740_060.ProDomColumn.ColumnName)
      End Set
    End Property

    Public Property IndDom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.IndDomColumn), Me.dt740_060.IndDomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.IndDomColumn), Value, Me.dt740_060.IndDomColumn.ColumnName)
      End Set
    End Property

    Public Property CapDom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.CapDomColumn), Me.dt740_060.CapDomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.CapDomColumn), Value, Me.dt740_060.CapDomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int64 pair with no validation in the setter.
    ''' </summary>
    Public Property ReddEseZFU() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.ReddEseZFUColumn), Me.dt740_060.ReddEseZFUColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ReddEseZFUColumn), Value, Me.dt740_060.ReddEseZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.ReddEseZFUColumn), Me.dt740_060.ReddEseZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property QuoEseZFU() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoEseZFUColumn), Me.dt740_060.QuoEseZFUColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.QuoEseZFUColumn), Value, Me.dt740_060.QuoEseZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoEseZFU(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.QuoEseZFUColumn), Me.dt740_060.QuoEseZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int64 pair, the last Int64 column in the table.
    ''' </summary>
    Public Property ImpContrEst() As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.ImpContrEstColumn), Me.dt740_060.ImpContrEstColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(Me.dt740_060.ImpContrEstColumn), Value, Me.dt740_060.ImpContrEstColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldInt64(MyBase.Item(Me.dt740_060.ImpContrEstColumn), Me.dt740_060.ImpContrEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Fourth key part. While constraints are enforced, writing it on an added row re-checks
    ''' uniqueness of the four-part key immediately.
    ''' </summary>
    Public Property Sys_NumArc() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_060.Sys_NumArcColumn), Me.dt740_060.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(Me.dt740_060.Sys_NumArcColumn), Value, Me.dt740_060.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Writing replaces the number AutoIncrement gave the row at NewRow. Nothing here checks the
    ''' new value for uniqueness, since the column has no unique constraint.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_060.Sys_IdentityColumn), Me.dt740_060.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(MyBase.Item(Me.dt740_060.Sys_IdentityColumn), Value, Me.dt740_060.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Any Int32 is accepted here. The column's rule against DBNull only matters for rows whose
    ''' value was never set.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_060.Sys_NumDicColumn), Me.dt740_060.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(MyBase.Item(Me.dt740_060.Sys_NumDicColumn), Value, Me.dt740_060.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class

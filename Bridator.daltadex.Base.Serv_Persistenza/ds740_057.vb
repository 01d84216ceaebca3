' Defines a typed DataSet that holds one table named 740_057, a nested typed table class that
' describes its 54 columns, and a typed row class whose properties read and write those columns. A
' new set builds the table through InitClass. A deserialized set instead rebuilds it from an
' XmlSchema string, merges that schema in, and only then lets InitVars bind the cached column
' fields by name. Rows are created through NewRowFromBuilder, so every row is a _740_057Row whose
' getters go through the base row's GetField helpers and whose setters go through SetField. Rows
' are looked up by a five-column primary key, and three Int16 setters accept only listed codes.
Option Explicit On
Option Strict On

Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlTypes
Imports System.Data


''' <summary>
''' DataSet wrapper that owns the 740_057 table and keeps dt740_057 pointing at it. Serializable
''' goes with the serialization constructor below. DebuggerStepThrough makes the debugger step over
''' its members.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_057
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table, set by InitClass or InitVars and returned by the _740_057
  ''' property. It is Nothing when a deserialized schema held no 740_057 table.
  ''' </summary>
  Private dt740_057 As _740_057DataTable

  ''' <summary>
  ''' Builds an empty set: after the base constructor, InitClass names it, turns on constraint
  ''' checking and adds a fresh typed table with all its columns and its key.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path. The schema string stored under XmlSchema is parsed into a temporary
  ''' DataSet. If that schema holds a 740_057 table, a typed table with the same name is added, and
  ''' Merge with MissingSchemaAction.Add copies the missing columns into it. If no schema was
  ''' stored, the set falls back to InitClass. Either way, GetSerializationData runs last, so the
  ''' serialized data lands in a schema that already exists.
  ''' </summary>
  Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' The wrapping constructor takes only the table name, so the typed table starts with no
      ' columns; the Merge below supplies them.
      If Not (ds.Tables("740_057") Is Nothing) Then
        Me.Tables.Add(New _740_057DataTable(ds.Tables("740_057")))
      End If
      ' Name and constraint setting are taken from the parsed schema so the rebuilt set matches
      ' the one that was serialized.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow Merge: before it the table has no columns, and every column field would be
      ' bound to Nothing.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Reached after the schema exists in both branches, so the incoming data finds its table and
    ' columns.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field, then the table's column fields, by looking them up by name. It
  ''' is called after deserialization and cloning, where the objects InitClass created are not the
  ''' ones in Tables. If no table named 740_057 exists, the field becomes Nothing and the column
  ''' step is skipped. A table of another type under that name would make the CType throw.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_057 = CType(Me.Tables("740_057"), _740_057DataTable)
    If Not (Me.dt740_057 Is Nothing) Then
      Me.dt740_057.InitVars()
    End If

  End Sub

  ''' <summary>
  ''' Setup for a fresh set. EnforceConstraints True keeps the table's unique key active, so adding
  ''' a row with a duplicate key raises a ConstraintException.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_057"
    Me.EnforceConstraints = True

    Me.dt740_057 = New _740_057DataTable()
    Me.Tables.Add(Me.dt740_057)
  End Sub

  ''' <summary>
  ''' Both overrides return False so the Tables and Relations collections are not persisted as
  ''' separate properties. The table is recreated by InitClass, or from the XmlSchema entry read in
  ''' the serialization constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Scans the set's tables in order for one whose runtime type equals objtype exactly; a subclass
  ''' of objtype does not match. For example, GetType(_740_057DataTable) returns the typed table,
  ''' and any other type returns Nothing. The cast throws if the matched table does not derive from
  ''' DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In MyBase.Tables
      If (objtype.Equals(dt.GetType())) Then
        Return CType(dt, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field rather than searching Tables, so it reflects the last InitClass or
  ''' InitVars.
  ''' </summary>
  Public ReadOnly Property _740_057() As _740_057DataTable
    Get
      Return Me.dt740_057
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema into a new instance of this class. InitVars then points the
  ''' clone's cached table and column fields at the tables the clone actually holds after that copy.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_057 = CType(MyBase.Clone, ds740_057)
    cln.InitVars()
    Return cln
  End Function


  ''' <summary>
  ''' Typed table for 740_057. DataTableBase carries the persistence settings assigned in the
  ''' constructors, and IEnumerable lets callers use For Each over its rows.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_057DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' One cached DataColumn per table column, created in InitClass or looked up by name in
    ''' InitVars. The ...Column properties return these fields, and the row properties index cells
    ''' with them. A field stays Nothing if its column is missing from a deserialized schema.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_H As DataColumn
    Private dcProvenienza As DataColumn
    Private dcImpFam As DataColumn
    Private dcCodAtt As DataColumn
    Private dcHc1 As DataColumn
    Private dcHc1SubIns As DataColumn
    Private dcHc3 As DataColumn
    Private dcRedIrp As DataColumn
    Private dcISA As DataColumn
    Private dcCalc_ReddPerd As DataColumn
    Private dcHc4 As DataColumn
    Private dcHc5 As DataColumn
    Private dcSoggContr As DataColumn
    Private dcHc8 As DataColumn
    Private dcHc9 As DataColumn
    Private dcCreLimFondi As DataColumn
    Private dcHc10 As DataColumn
    Private dcHc11 As DataColumn
    Private dcHc12 As DataColumn
    Private dcHc13 As DataColumn
    Private dcHc14 As DataColumn
    Private dcQuoRit70 As DataColumn
    Private dcQuoMaggAccCPB As DataColumn
    Private dcCasellaCPB As DataColumn
    Private dcReddCPB As DataColumn
    Private dcPerdCPB As DataColumn
    Private dcSogliaCPB As DataColumn
    Private dcRedIrp_Flag As DataColumn
    Private dcRedIrp_Ires As DataColumn
    Private dcSocNoOp As DataColumn
    Private dcCognome As DataColumn
    Private dcNome As DataColumn
    Private dcTelefono As DataColumn
    Private dcCodComR As DataColumn
    Private dcComRes As DataColumn
    Private dcProRes As DataColumn
    Private dcIndRes As DataColumn
    Private dcCapRes As DataColumn
    Private dcProvNolOcc_Ires As DataColumn
    Private dcReddCassaPrev As DataColumn
    Private dcImpContrEst As DataColumn
    Private dcPartAgevZFU As DataColumn
    Private dcImpSostScomputo As DataColumn
    Private dcHTipologiaII As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the columns and key through InitClass. It then sets the base-class properties
    ''' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs to fixed values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_057")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Called from the DataSet's serialization constructor. It keeps only the source table's name
    ''' and adds no columns, leaving the DataSet's Merge and InitVars to supply and bind them. The
    ''' base-class settings are repeated so a rebuilt table carries the same values as a new one.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks each column up by name. DataColumnCollection returns Nothing for an unknown name, so
    ''' an absent column leaves its field Nothing instead of failing here. The names must match
    ''' those used in InitClass exactly.
    ''' </summary>
    Friend Sub InitVars()

      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcCalc_H = Me.Columns("Calc_H")
      Me.dcProvenienza = Me.Columns("Provenienza")
      Me.dcImpFam = Me.Columns("ImpFam")
      Me.dcCodAtt = Me.Columns("CodAtt")
      Me.dcHc1 = Me.Columns("Hc1")
      Me.dcHc1SubIns = Me.Columns("Hc1SubIns")
      Me.dcHc3 = Me.Columns("Hc3")
      Me.dcRedIrp = Me.Columns("RedIrp")
      Me.dcISA = Me.Columns("ISA")
      Me.dcCalc_ReddPerd = Me.Columns("Calc_ReddPerd")
      Me.dcHc4 = Me.Columns("Hc4")
      Me.dcHc5 = Me.Columns("Hc5")
      Me.dcSoggContr = Me.Columns("SoggContr")
      Me.dcHc8 = Me.Columns("Hc8")
      Me.dcHc9 = Me.Columns("Hc9")
      Me.dcCreLimFondi = Me.Columns("CreLimFondi")
      Me.dcHc10 = Me.Columns("Hc10")
      Me.dcHc11 = Me.Columns("Hc11")
      Me.dcHc12 = Me.Columns("Hc12")
      Me.dcHc13 = Me.Columns("Hc13")
      Me.dcHc14 = Me.Columns("Hc14")
      Me.dcQuoRit70 = Me.Columns("QuoRit70")
      Me.dcQuoMaggAccCPB = Me.Columns("QuoMaggAccCPB")
      Me.dcCasellaCPB = Me.Columns("CasellaCPB")
      Me.dcReddCPB = Me.Columns("ReddCPB")
      Me.dcPerdCPB = Me.Columns("PerdCPB")
      Me.dcSogliaCPB = Me.Columns("SogliaCPB")
      Me.dcRedIrp_Flag = Me.Columns("RedIrp_Flag")
      Me.dcRedIrp_Ires = Me.Columns("RedIrp_Ires")
      Me.dcSocNoOp = Me.Columns("SocNoOp")
      Me.dcCognome = Me.Columns("Cognome")
      Me.dcNome = Me.Columns("Nome")
      Me.dcTelefono = Me.Columns("Telefono")
      Me.dcCodComR = Me.Columns("CodComR")
      Me.dcComRes = Me.Columns("ComRes")
      Me.dcProRes = Me.Columns("ProRes")
      Me.dcIndRes = Me.Columns("IndRes")
      Me.dcCapRes = Me.Columns("CapRes")
      Me.dcProvNolOcc_Ires = Me.Columns("ProvNolOcc_Ires")
      Me.dcReddCassaPrev = Me.Columns("ReddCassaPrev")
      Me.dcImpContrEst = Me.Columns("ImpContrEst")
      Me.dcPartAgevZFU = Me.Columns("PartAgevZFU")
      Me.dcImpSostScomputo = Me.Columns("ImpSostScomputo")
      Me.dcHTipologiaII = Me.Columns("HTipologiaII")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order, each mapped as an XML element. String columns get a
    ''' MaxLength, and a row rejects a longer string with an ArgumentException; for example, FLAG
    ''' takes a one-character value but not a two-character one. No column sets a default, so every
    ''' cell in a new row except Sys_Identity starts as DBNull.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      Me.Columns.Add(dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      Me.Columns.Add(dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      Me.Columns.Add(dcFlagEdit)

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The PK extended property tags only the three Chiave columns. Sys_NumArc and Sys_Identity
      ' belong to the unique key below but carry no such tag.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreCustom)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)

      ' Calc_H, Provenienza, Calc_ReddPerd, SoggContr, RedIrp_Flag and HTipologiaII are the Int16
      ' columns, read through GetFieldShort in the row class.
      Me.dcCalc_H = New DataColumn("Calc_H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCalc_H)

      Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcProvenienza)

      Me.dcImpFam = New DataColumn("ImpFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcImpFam.MaxLength = 1
      Me.Columns.Add(dcImpFam)

      Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodAtt.MaxLength = 6
      Me.Columns.Add(dcCodAtt)

      Me.dcHc1 = New DataColumn("Hc1", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcHc1.MaxLength = 16
      Me.Columns.Add(dcHc1)

      Me.dcHc1SubIns = New DataColumn("Hc1SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcHc1SubIns.MaxLength = 1
      Me.Columns.Add(dcHc1SubIns)

      ' Hc3 and QuoMaggAccCPB are the only Decimal columns; the other numeric amounts are Int64
      ' and are read through GetFieldlong.
      Me.dcHc3 = New DataColumn("Hc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc3)

      Me.dcRedIrp = New DataColumn("RedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRedIrp)

      Me.dcISA = New DataColumn("ISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcISA.MaxLength = 1
      Me.Columns.Add(dcISA)

      Me.dcCalc_ReddPerd = New DataColumn("Calc_ReddPerd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCalc_ReddPerd)

      Me.dcHc4 = New DataColumn("Hc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc4)

      Me.dcHc5 = New DataColumn("Hc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcHc5.MaxLength = 1
      Me.Columns.Add(dcHc5)

      Me.dcSoggContr = New DataColumn("SoggContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcSoggContr)

      Me.dcHc8 = New DataColumn("Hc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc8)

      Me.dcHc9 = New DataColumn("Hc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc9)

      Me.dcCreLimFondi = New DataColumn("CreLimFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCreLimFondi)

      Me.dcHc10 = New DataColumn("Hc10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc10)

      Me.dcHc11 = New DataColumn("Hc11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc11)

      Me.dcHc12 = New DataColumn("Hc12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc12)

      Me.dcHc13 = New DataColumn("Hc13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc13)

      Me.dcHc14 = New DataColumn("Hc14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHc14)

      Me.dcQuoRit70 = New DataColumn("QuoRit70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcQuoRit70)

      Me.dcQuoMaggAccCPB = New DataColumn("QuoMaggAccCPB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcQuoMaggAccCPB)

      Me.dcCasellaCPB = New DataColumn("CasellaCPB", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCasellaCPB.MaxLength = 1
      Me.Columns.Add(dcCasellaCPB)

      Me.dcReddCPB = New DataColumn("ReddCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcReddCPB)

      Me.dcPerdCPB = New DataColumn("PerdCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcPerdCPB)

      Me.dcSogliaCPB = New DataColumn("SogliaCPB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcSogliaCPB)

      Me.dcRedIrp_Flag = New DataColumn("RedIrp_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRedIrp_Flag)

      Me.dcRedIrp_Ires = New DataColumn("RedIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRedIrp_Ires)

      Me.dcSocNoOp = New DataColumn("SocNoOp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcSocNoOp)

      ' Cognome, Nome, Telefono and the residence columns below are strings capped at 20, 18, 14,
      ' 4, 28, 2, 30 and 5 characters in that order.
      Me.dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCognome.MaxLength = 20
      Me.Columns.Add(dcCognome)

      Me.dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcNome.MaxLength = 18
      Me.Columns.Add(dcNome)

      Me.dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcTelefono.MaxLength = 14
      Me.Columns.Add(dcTelefono)

      Me.dcCodComR = New DataColumn("CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodComR.MaxLength = 4
      Me.Columns.Add(dcCodComR)

      Me.dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcComRes.MaxLength = 28
      Me.Columns.Add(dcComRes)

      Me.dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcProRes.MaxLength = 2
      Me.Columns.Add(dcProRes)

      Me.dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcIndRes.MaxLength = 30
      Me.Columns.Add(dcIndRes)

      Me.dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCapRes.MaxLength = 5
      Me.Columns.Add(dcCapRes)

      Me.dcProvNolOcc_Ires = New DataColumn("ProvNolOcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcProvNolOcc_Ires)

      Me.dcReddCassaPrev = New DataColumn("ReddCassaPrev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcReddCassaPrev)

      Me.dcImpContrEst = New DataColumn("ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcImpContrEst)

      Me.dcPartAgevZFU = New DataColumn("PartAgevZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcPartAgevZFU.MaxLength = 1
      Me.Columns.Add(dcPartAgevZFU)

      Me.dcImpSostScomputo = New DataColumn("ImpSostScomputo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcImpSostScomputo)

      Me.dcHTipologiaII = New DataColumn("HTipologiaII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcHTipologiaII)

      ' Sys_NumArc is a string of up to three characters and is the fourth part of the primary
      ' key.
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)

      ' The table numbers Sys_Identity itself. With seed 1 and step 1, the first new row gets 1,
      ' the next 2, and so on; nulls are refused.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)

      ' Sys_NumDic has neither a default nor auto-increment, so it must be set before Rows.Add, or
      ' the row is refused as null.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)

      ' The final True argument makes this unique constraint the table's primary key, which
      ' Rows.Find in FindByKey depends on. Two rows may share any four of the five values but not
      ' all five.
      Dim Constraint1 As System.Data.UniqueConstraint = New System.Data.UniqueConstraint("Uqc740_057", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True)
      Me.Constraints.Add(Constraint1)

    End Sub

    ''' <summary>
    ''' The row class calls these accessors on every property read or write, so the fields must be
    ''' bound by InitClass or InitVars before rows are used.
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

    Public ReadOnly Property Calc_HColumn() As System.Data.DataColumn
      Get
        Return dcCalc_H
      End Get
    End Property

    Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
      Get
        Return dcProvenienza
      End Get
    End Property

    Public ReadOnly Property ImpFamColumn() As System.Data.DataColumn
      Get
        Return dcImpFam
      End Get
    End Property

    Public ReadOnly Property CodAttColumn() As System.Data.DataColumn
      Get
        Return dcCodAtt
      End Get
    End Property

    Public ReadOnly Property Hc1Column() As System.Data.DataColumn
      Get
        Return dcHc1
      End Get
    End Property

    Public ReadOnly Property Hc1SubInsColumn() As System.Data.DataColumn
      Get
        Return dcHc1SubIns
      End Get
    End Property

    Public ReadOnly Property Hc3Column() As System.Data.DataColumn
      Get
        Return dcHc3
      End Get
    End Property

    Public ReadOnly Property RedIrpColumn() As System.Data.DataColumn
      Get
        Return dcRedIrp
      End Get
    End Property

    Public ReadOnly Property ISAColumn() As System.Data.DataColumn
      Get
        Return dcISA
      End Get
    End Property

    Public ReadOnly Property Calc_ReddPerdColumn() As System.Data.DataColumn
      Get
        Return dcCalc_ReddPerd
      End Get
    End Property

    Public ReadOnly Property Hc4Column() As System.Data.DataColumn
      Get
        Return dcHc4
      End Get
    End Property

    Public ReadOnly Property Hc5Column() As System.Data.DataColumn
      Get
        Return dcHc5
      End Get
    End Property

    Public ReadOnly Property SoggContrColumn() As System.Data.DataColumn
      Get
        Return dcSoggContr
      End Get
    End Property

    Public ReadOnly Property Hc8Column() As System.Data.DataColumn
      Get
        Return dcHc8
      End Get
    End Property

    Public ReadOnly Property Hc9Column() As System.Data.DataColumn
      Get
        Return dcHc9
      End Get
    End Property

    Public ReadOnly Property CreLimFondiColumn() As System.Data.DataColumn
      Get
        Return dcCreLimFondi
      End Get
    End Property

    Public ReadOnly Property Hc10Column() As System.Data.DataColumn
      Get
        Return dcHc10
      End Get
    End Property

    Public ReadOnly Property Hc11Column() As System.Data.DataColumn
      Get
        Return dcHc11
      End Get
    End Property

    Public ReadOnly Property Hc12Column() As System.Data.DataColumn
      Get
        Return dcHc12
      End Get
    End Property

    Public ReadOnly Property Hc13Column() As System.Data.DataColumn
      Get
        Return dcHc13
      End Get
    End Property

    Public ReadOnly Property Hc14Column() As System.Data.DataColumn
      Get
        Return dcHc14
      End Get
    End Property

    Public ReadOnly Property QuoRit70Column() As System.Data.DataColumn
      Get
        Return dcQuoRit70
      End Get
    End Property

    Public ReadOnly Property QuoMaggAccCPBColumn() As System.Data.DataColumn
      Get
        Return dcQuoMaggAccCPB
      End Get
    End Property

    Public ReadOnly Property CasellaCPBColumn() As System.Data.DataColumn
      Get
        Return dcCasellaCPB
      End Get
    End Property

    Public ReadOnly Property ReddCPBColumn() As System.Data.DataColumn
      Get
        Return dcReddCPB
      End Get
    End Property

    Public ReadOnly Property PerdCPBColumn() As System.Data.DataColumn
      Get
        Return dcPerdCPB
      End Get
    End Property

    Public ReadOnly Property SogliaCPBColumn() As System.Data.DataColumn
      Get
        Return dcSogliaCPB
      End Get
    End Property

    Public ReadOnly Property RedIrp_FlagColumn() As System.Data.DataColumn
      Get
        Return dcRedIrp_Flag
      End Get
    End Property

    Public ReadOnly Property RedIrp_IresColumn() As System.Data.DataColumn
      Get
        Return dcRedIrp_Ires
      End Get
    End Property

    Public ReadOnly Property SocNoOpColumn() As System.Data.DataColumn
      Get
        Return dcSocNoOp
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

    Public ReadOnly Property TelefonoColumn() As System.Data.DataColumn
      Get
        Return dcTelefono
      End Get
    End Property

    Public ReadOnly Property CodComRColumn() As System.Data.DataColumn
      Get
        Return dcCodComR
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

    Public ReadOnly Property ProvNolOcc_IresColumn() As System.Data.DataColumn
      Get
        Return dcProvNolOcc_Ires
      End Get
    End Property

    Public ReadOnly Property ReddCassaPrevColumn() As System.Data.DataColumn
      Get
        Return dcReddCassaPrev
      End Get
    End Property

    Public ReadOnly Property ImpContrEstColumn() As System.Data.DataColumn
      Get
        Return dcImpContrEst
      End Get
    End Property

    Public ReadOnly Property PartAgevZFUColumn() As System.Data.DataColumn
      Get
        Return dcPartAgevZFU
      End Get
    End Property

    Public ReadOnly Property ImpSostScomputoColumn() As System.Data.DataColumn
      Get
        Return dcImpSostScomputo
      End Get
    End Property

    Public ReadOnly Property HTipologiaIIColumn() As System.Data.DataColumn
      Get
        Return dcHTipologiaII
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property


    ''' <summary>
    ''' Counts every entry in Rows, including rows marked Deleted whose changes are not yet
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows directly, so index must lie from 0 to Count - 1. The cast holds because
    ''' NewRowFromBuilder makes each row a _740_057Row.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_057Row
      Get
        Return CType(Me.Rows(index), _740_057Row)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as the DataSet's Clone: the copy's column fields are rebound by name to the
    ''' copy's own columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _740_057DataTable = CType(MyBase.Clone, _740_057DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _740_057Row. It already has its
    ''' Sys_Identity number but stays detached until Add_740_057Row.
    ''' </summary>
    Public Function New_740_057Row() As _740_057Row
      Return CType(Me.NewRow, _740_057Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deleted row is
    ''' left behind for change tracking.
    ''' </summary>
    Public Sub Remove_740_057Row(ByVal row As _740_057Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Rows.Add checks the row against the table. A null Sys_NumDic or a duplicate five-part key
    ''' makes it throw, and the row stays detached.
    ''' </summary>
    Public Sub Add_740_057Row(ByVal row As _740_057Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows, so For Each yields items typed as Object, each of which is a _740_057Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Row creation in this table goes through here; returning the typed row is what makes every
    ''' row a _740_057Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _740_057Row(builder)
    End Function

    ''' <summary>
    ''' Reports the row class to the DataTable, matching what NewRowFromBuilder creates.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_057Row)
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key with the values in the constraint's column order. For
    ''' example, FindByKey(a, b, c, d, 7) returns the row whose first four key columns equal a, b, c
    ''' and d and whose Sys_Identity is 7, or Nothing if none matches. Rows.Find throws if the table
    ''' has no primary key.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_057Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_057Row)
    End Function

  End Class


''' <summary>
''' Typed row for 740_057. Each getter calls the GetField helper that matches the column type,
''' passing the cell value and the column name, and each setter passes the value and column name to
''' SetField.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> Public Class _740_057Row
  Inherits DataRowBase

  ''' <summary>
  ''' Owning typed table, cached at construction so each property reaches its column field without
  ''' casting Me.Table again.
  ''' </summary>
  Private dt740_057 As _740_057DataTable

  ''' <summary>
  ''' The DataRowBuilder comes from the table's NewRowFromBuilder, so Me.Table is a
  ''' _740_057DataTable and the cast holds.
  ''' </summary>
  Friend Sub New(ByVal rb As DataRowBuilder)
    MyBase.New(rb)
    Me.dt740_057 = CType(Me.Table, _740_057DataTable)
  End Sub

	''' <summary>
	''' One-character column, so the table refuses strings longer than one character.
	''' </summary>
	Public Property FLAG() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.FLAGColumn), dt740_057.FLAGColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.FLAGColumn), value, dt740_057.FLAGColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' DatVar allows six characters and OraVar four; both are stored as plain strings with no
	''' format check here.
	''' </summary>
	Public Property DatVar() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.DatVarColumn), dt740_057.DatVarColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.DatVarColumn), value, dt740_057.DatVarColumn.ColumnName)
		End Set

	End Property


	Public Property OraVar() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.OraVarColumn), dt740_057.OraVarColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.OraVarColumn), value, dt740_057.OraVarColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' FlagEdit is another one-character column.
	''' </summary>
	Public Property FlagEdit() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.FlagEditColumn), dt740_057.FlagEditColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.FlagEditColumn), value, dt740_057.FlagEditColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' First part of the primary key, up to four characters; changing it on an added row must keep
	''' the five-part key unique.
	''' </summary>
	Public Property ChiavePadreDic() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ChiavePadreDicColumn), dt740_057.ChiavePadreDicColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ChiavePadreDicColumn), value, dt740_057.ChiavePadreDicColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' Second and third key parts, up to three characters each, with the same uniqueness rule as
	''' ChiavePadreDic.
	''' </summary>
	Public Property ChiavePadreCustom() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ChiavePadreCustomColumn), dt740_057.ChiavePadreCustomColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ChiavePadreCustomColumn), value, dt740_057.ChiavePadreCustomColumn.ColumnName)
		End Set

	End Property


	Public Property ChiaveCustom() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ChiaveCustomColumn), dt740_057.ChiaveCustomColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ChiaveCustomColumn), value, dt740_057.ChiaveCustomColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' Int16 column read through GetFieldShort; the setter has no range check, unlike SoggContr.
	''' </summary>
	Public Property Calc_H() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.Calc_HColumn), dt740_057.Calc_HColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Calc_HColumn), value, dt740_057.Calc_HColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Int16 column without validation, read and written like Calc_H.
	''' </summary>
	Public Property Provenienza() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.ProvenienzaColumn), dt740_057.ProvenienzaColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ProvenienzaColumn), value, dt740_057.ProvenienzaColumn.ColumnName)
		End Set

	End Property


	Public Property ImpFam() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ImpFamColumn), dt740_057.ImpFamColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ImpFamColumn), value, dt740_057.ImpFamColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' Up to six characters.
	''' </summary>
	Public Property CodAtt() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.CodAttColumn), dt740_057.CodAttColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CodAttColumn), value, dt740_057.CodAttColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Up to sixteen characters, the longest code column before the name fields.
	''' </summary>
	Public Property Hc1() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.Hc1Column), dt740_057.Hc1Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc1Column), value, dt740_057.Hc1Column.ColumnName)
		End Set

	End Property

	Public Property Hc1SubIns() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.Hc1SubInsColumn), dt740_057.Hc1SubInsColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc1SubInsColumn), value, dt740_057.Hc1SubInsColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Decimal column read through GetFieldDec; the one-argument overload below reads the same
	''' cell.
	''' </summary>
	Public Property Hc3() As Decimal

		Get
			Return Me.GetFieldDec(Me(dt740_057.Hc3Column), dt740_057.Hc3Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc3Column), value, dt740_057.Hc3Column.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Read-only variant that passes bolNegative on to GetFieldDec as a third argument; GetFieldDec
	''' decides how the flag shapes the returned value.
	''' </summary>
	Public ReadOnly Property Hc3(ByVal bolNegative As Boolean) As Decimal

		Get
			Return Me.GetFieldDec(Me(dt740_057.Hc3Column), dt740_057.Hc3Column.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Int64 amount read through GetFieldlong.
	''' </summary>
	Public Property RedIrp() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.RedIrpColumn), dt740_057.RedIrpColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.RedIrpColumn), value, dt740_057.RedIrpColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Same cell as RedIrp, with bolNegative handed to GetFieldlong.
	''' </summary>
	Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.RedIrpColumn), dt740_057.RedIrpColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property ISA() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ISAColumn), dt740_057.ISAColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ISAColumn), value, dt740_057.ISAColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Int16 column without a setter check.
	''' </summary>
	Public Property Calc_ReddPerd() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.Calc_ReddPerdColumn), dt740_057.Calc_ReddPerdColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Calc_ReddPerdColumn), value, dt740_057.Calc_ReddPerdColumn.ColumnName)
		End Set

	End Property

	Public Property Hc4() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc4Column), dt740_057.Hc4Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc4Column), value, dt740_057.Hc4Column.ColumnName)
		End Set

	End Property

	''' <summary>
	''' bolNegative variant of Hc4, reading the same cell through GetFieldlong.
	''' </summary>
	Public ReadOnly Property Hc4(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc4Column), dt740_057.Hc4Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc5() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.Hc5Column), dt740_057.Hc5Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc5Column), value, dt740_057.Hc5Column.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Int16 code column whose setter accepts only some codes.
	''' </summary>
	Public Property SoggContr() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.SoggContrColumn), dt740_057.SoggContrColumn.ColumnName)
		End Get
		Set
			' The check is a substring test on "0|1|2|3". Value 2 gives "2", which is found, so it
			' is stored. Value 5, -1 or 12 is not found, so a message box names the value and the
			' cell keeps its previous content. The net effect is that only 0 to 3 are accepted,
			' and the caller gets no exception when a value is refused.
			If Not ("0|1|2|3".Contains(value.ToString)) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " & _
															 "SoggContr della tabella 740_057", value.ToString))
			Else
				Me.SetField(Me(dt740_057.SoggContrColumn), value, dt740_057.SoggContrColumn.ColumnName)
			End If

		End Set

	End Property

	Public Property Hc8() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc8Column), dt740_057.Hc8Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc8Column), value, dt740_057.Hc8Column.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Every Int64 column from here on pairs a read/write property with a read-only overload taking
	''' bolNegative, passed through to GetFieldlong.
	''' </summary>
	Public ReadOnly Property Hc8(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc8Column), dt740_057.Hc8Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc9() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc9Column), dt740_057.Hc9Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc9Column), value, dt740_057.Hc9Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc9(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc9Column), dt740_057.Hc9Column.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Int64 amount, with the same getter and setter pair as the Hc columns around it.
	''' </summary>
	Public Property CreLimFondi() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.CreLimFondiColumn), dt740_057.CreLimFondiColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CreLimFondiColumn), value, dt740_057.CreLimFondiColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property CreLimFondi(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.CreLimFondiColumn), dt740_057.CreLimFondiColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc10() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc10Column), dt740_057.Hc10Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc10Column), value, dt740_057.Hc10Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc10(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc10Column), dt740_057.Hc10Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc11() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc11Column), dt740_057.Hc11Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc11Column), value, dt740_057.Hc11Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc11(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc11Column), dt740_057.Hc11Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc12() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc12Column), dt740_057.Hc12Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc12Column), value, dt740_057.Hc12Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc12(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc12Column), dt740_057.Hc12Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc13() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc13Column), dt740_057.Hc13Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc13Column), value, dt740_057.Hc13Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc13(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc13Column), dt740_057.Hc13Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property Hc14() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc14Column), dt740_057.Hc14Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Hc14Column), value, dt740_057.Hc14Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property Hc14(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.Hc14Column), dt740_057.Hc14Column.ColumnName, bolNegative)
		End Get
	End Property

	Public Property QuoRit70() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.QuoRit70Column), dt740_057.QuoRit70Column.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.QuoRit70Column), value, dt740_057.QuoRit70Column.ColumnName)
		End Set

	End Property

	Public ReadOnly Property QuoRit70(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.QuoRit70Column), dt740_057.QuoRit70Column.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Decimal like Hc3, so its bolNegative overload below goes to GetFieldDec rather than
	''' GetFieldlong.
	''' </summary>
	Public Property QuoMaggAccCPB() As Decimal

		Get
			Return Me.GetFieldDec(Me(dt740_057.QuoMaggAccCPBColumn), dt740_057.QuoMaggAccCPBColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.QuoMaggAccCPBColumn), value, dt740_057.QuoMaggAccCPBColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal

		Get
			Return Me.GetFieldDec(Me(dt740_057.QuoMaggAccCPBColumn), dt740_057.QuoMaggAccCPBColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' One-character column with no value check, unlike the Int16 code columns.
	''' </summary>
	Public Property CasellaCPB() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.CasellaCPBColumn), dt740_057.CasellaCPBColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CasellaCPBColumn), value, dt740_057.CasellaCPBColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' ReddCPB, PerdCPB and SogliaCPB are three separate Int64 cells; nothing here ties their
	''' values together.
	''' </summary>
	Public Property ReddCPB() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ReddCPBColumn), dt740_057.ReddCPBColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ReddCPBColumn), value, dt740_057.ReddCPBColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property ReddCPB(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ReddCPBColumn), dt740_057.ReddCPBColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property PerdCPB() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.PerdCPBColumn), dt740_057.PerdCPBColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.PerdCPBColumn), value, dt740_057.PerdCPBColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property PerdCPB(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.PerdCPBColumn), dt740_057.PerdCPBColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property SogliaCPB() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.SogliaCPBColumn), dt740_057.SogliaCPBColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.SogliaCPBColumn), value, dt740_057.SogliaCPBColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.SogliaCPBColumn), dt740_057.SogliaCPBColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Int16 flag whose setter admits only 0 and 1.
	''' </summary>
	Public Property RedIrp_Flag() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.RedIrp_FlagColumn), dt740_057.RedIrp_FlagColumn.ColumnName)
		End Get
		Set
			' Substring test on "0|1": value 1 is stored, while value 2 or 10 is not found, so a
			' message box appears and the cell is left unchanged.
			If Not ("0|1".Contains(value.ToString)) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " & _
															 "RedIrp_Flag della tabella 740_057", value.ToString))
			Else
				Me.SetField(Me(dt740_057.RedIrp_FlagColumn), value, dt740_057.RedIrp_FlagColumn.ColumnName)
			End If

		End Set

	End Property

	Public Property RedIrp_Ires() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.RedIrp_IresColumn), dt740_057.RedIrp_IresColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.RedIrp_IresColumn), value, dt740_057.RedIrp_IresColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property RedIrp_Ires(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.RedIrp_IresColumn), dt740_057.RedIrp_IresColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Int64 column, although its name reads like a flag; no value check is applied.
	''' </summary>
	Public Property SocNoOp() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.SocNoOpColumn), dt740_057.SocNoOpColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.SocNoOpColumn), value, dt740_057.SocNoOpColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property SocNoOp(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.SocNoOpColumn), dt740_057.SocNoOpColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Capped at twenty characters; Nome below allows eighteen.
	''' </summary>
	Public Property Cognome() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.CognomeColumn), dt740_057.CognomeColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CognomeColumn), value, dt740_057.CognomeColumn.ColumnName)
		End Set

	End Property

	Public Property Nome() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.NomeColumn), dt740_057.NomeColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.NomeColumn), value, dt740_057.NomeColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Stored as text up to fourteen characters, so leading zeros and separators are kept as given.
	''' </summary>
	Public Property Telefono() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.TelefonoColumn), dt740_057.TelefonoColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.TelefonoColumn), value, dt740_057.TelefonoColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' CodComR holds up to four characters, separate from the ComRes text that follows.
	''' </summary>
	Public Property CodComR() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.CodComRColumn), dt740_057.CodComRColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CodComRColumn), value, dt740_057.CodComRColumn.ColumnName)
		End Set

	End Property

	Public Property ComRes() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ComResColumn), dt740_057.ComResColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ComResColumn), value, dt740_057.ComResColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' ProRes allows two characters, IndRes thirty and CapRes five.
	''' </summary>
	Public Property ProRes() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.ProResColumn), dt740_057.ProResColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ProResColumn), value, dt740_057.ProResColumn.ColumnName)
		End Set

	End Property

	Public Property IndRes() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.IndResColumn), dt740_057.IndResColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.IndResColumn), value, dt740_057.IndResColumn.ColumnName)
		End Set

	End Property

	Public Property CapRes() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.CapResColumn), dt740_057.CapResColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.CapResColumn), value, dt740_057.CapResColumn.ColumnName)
		End Set

	End Property

	''' <summary>
	''' Int64 amount with its bolNegative overload below.
	''' </summary>
	Public Property ProvNolOcc_Ires() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ProvNolOcc_IresColumn), dt740_057.ProvNolOcc_IresColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ProvNolOcc_IresColumn), value, dt740_057.ProvNolOcc_IresColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property ProvNolOcc_Ires(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ProvNolOcc_IresColumn), dt740_057.ProvNolOcc_IresColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property ReddCassaPrev() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ReddCassaPrevColumn), dt740_057.ReddCassaPrevColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ReddCassaPrevColumn), value, dt740_057.ReddCassaPrevColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property ReddCassaPrev(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ReddCassaPrevColumn), dt740_057.ReddCassaPrevColumn.ColumnName, bolNegative)
		End Get
	End Property

	Public Property ImpContrEst() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ImpContrEstColumn), dt740_057.ImpContrEstColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ImpContrEstColumn), value, dt740_057.ImpContrEstColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ImpContrEstColumn), dt740_057.ImpContrEstColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' One-character column without validation.
	''' </summary>
	Public Property PartAgevZFU() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.PartAgevZFUColumn), dt740_057.PartAgevZFUColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.PartAgevZFUColumn), value, dt740_057.PartAgevZFUColumn.ColumnName)
		End Set

	End Property

	Public Property ImpSostScomputo() As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ImpSostScomputoColumn), dt740_057.ImpSostScomputoColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.ImpSostScomputoColumn), value, dt740_057.ImpSostScomputoColumn.ColumnName)
		End Set

	End Property

	Public ReadOnly Property ImpSostScomputo(ByVal bolNegative As Boolean) As Int64

		Get
			Return Me.GetFieldlong(Me(dt740_057.ImpSostScomputoColumn), dt740_057.ImpSostScomputoColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' Int16 code whose setter admits only 0 to 4.
	''' </summary>
	Public Property HTipologiaII() As Int16

		Get
			Return Me.GetFieldShort(Me(dt740_057.HTipologiaIIColumn), dt740_057.HTipologiaIIColumn.ColumnName)
		End Get
		Set
			' Substring test on "0|1|2|3|4": value 4 is found and stored, while value 5 or 14 is
			' not found, so a message box appears and the cell is unchanged.
			If Not ("0|1|2|3|4".Contains(value.ToString)) Then
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " & _
															 "HTipologiaII della tabella 740_057", value.ToString))
			Else
				Me.SetField(Me(dt740_057.HTipologiaIIColumn), value, dt740_057.HTipologiaIIColumn.ColumnName)
			End If

		End Set

	End Property

	''' <summary>
	''' Fourth key part, up to three characters, with no PK extended property on the column.
	''' </summary>
	Public Property Sys_NumArc() As String

		Get
			Return Me.GetFieldString(Me(dt740_057.Sys_NumArcColumn), dt740_057.Sys_NumArcColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Sys_NumArcColumn), value, dt740_057.Sys_NumArcColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' Normally assigned by the table's auto-increment. Writing it replaces that number, and the
	''' five-part key must stay unique.
	''' </summary>
	Public Property Sys_Identity() As Integer

		Get
			Return Me.GetFieldInt(Me(dt740_057.Sys_IdentityColumn), dt740_057.Sys_IdentityColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Sys_IdentityColumn), value, dt740_057.Sys_IdentityColumn.ColumnName)
		End Set

	End Property


	''' <summary>
	''' Required column: a row left null here is refused by Rows.Add, so set it before adding the
	''' row.
	''' </summary>
	Public Property Sys_NumDic() As Integer

		Get
			Return Me.GetFieldInt(Me(dt740_057.Sys_NumDicColumn), dt740_057.Sys_NumDicColumn.ColumnName)
		End Get
		Set
			Me.SetField(Me(dt740_057.Sys_NumDicColumn), value, dt740_057.Sys_NumDicColumn.ColumnName)
		End Set

	End Property


End Class


End Class

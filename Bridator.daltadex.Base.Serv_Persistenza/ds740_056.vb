' Defines a typed ADO.NET DataSet that holds one table named 740_056, the typed table with its 63
' columns and a five-column primary key, and a typed row whose properties read and write those
' columns through helpers inherited from DataRowBase. A new ds740_056 builds the table through
' InitClass. A deserialized one rebuilds the table from the serialized XML schema and then calls
' InitVars, which looks each cached column up again by name. Clone on the set and on the table
' also re-runs InitVars, so whenever a table gets its columns in a way other than InitClass,
' InitVars must run before any row property is used. Six Short row setters accept only a fixed
' list of codes and show a message box instead of storing any other value.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Data
Imports System.Collections
Imports System.ComponentModel
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over the members of these classes rather than into
''' them. Serializable, together with the protected constructor below, lets the set be restored from
''' a SerializationInfo that carries an XmlSchema entry.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_056
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or by InitVars. After InitVars
    ''' it is Nothing if the restored schema had no table named 740_056, and the _740_056 property
    ''' then returns Nothing as well.
    ''' </summary>
    Private dt740_056 As _740_056DataTable

    ''' <summary>
    ''' Parameterless construction path: the base set is created first, then InitClass adds a
    ''' freshly built table, so a new instance starts with all columns, the unique key and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the serialized data carries an XmlSchema string, the table
    ''' is rebuilt from that schema instead of from InitClass, so the restored columns come from the
    ''' stream. When the string is Nothing, the set falls back to the same empty layout as the
    ''' public constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException if the info has no XmlSchema
        ' entry at all, so only an entry that is present but Nothing reaches the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Only a non-Nothing schema string is parsed; otherwise InitClass supplies the columns and
        ' the key exactly as for a new instance.
        If strSchema IsNot Nothing Then
            ' Temporary set used only to parse the schema. It receives tables, columns and
            ' constraints but no rows, so the later Merge copies structure only.
            Dim ds As DataSet = New DataSet()
            Dim reader As XmlTextReader = New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With DTD processing prohibited, the reader throws an XmlException on any DOCTYPE in
            ' the schema string instead of processing it.
            reader.DtdProcessing = DtdProcessing.Prohibit
            ' ReadXmlSchema fills ds with the structure described by the schema text and loads no
            ' data rows.
            ds.ReadXmlSchema(reader)
            ' The typed table is added, still empty, before merging. The table-based constructor
            ' copies only the name, and Merge matches tables by name, so the parsed columns land
            ' in this typed instance and not in a plain DataTable that MissingSchemaAction.Add
            ' would otherwise create.
            If ds.Tables("740_056") IsNot Nothing Then
                Tables.Add(New _740_056DataTable(ds.Tables("740_056")))
            End If
            ' Name and constraint enforcement are copied from the parsed schema, so a restored set
            ' keeps the serialized settings rather than the ds740_056 name and the True value that
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, and MissingSchemaAction.Add lets the merge add every
            ' column the typed table lacks, which at this point is all of them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the merge. Before the merge the typed table has no columns, so
            ' every Columns(name) lookup would give Nothing and each row property would fail on
            ' first use.
            InitVars()

        Else
            ' Fallback when the schema entry is Nothing: the same layout as the public
            ' constructor, with the key constraint created locally.
            InitClass()
        End If
        ' The base call runs only after the schema and column bindings are in place, so anything
        ' it loads finds the typed table and its columns ready.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Points the cached table field at whichever table is now named 740_056 and, if there is one,
    ''' has that table rebind its own column fields. It is called after deserialization and after
    ''' Clone, when the fields are unset or refer to tables this set does not hold.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing gives Nothing, so a missing table leaves the field Nothing instead of
        ' throwing. A table of another type under this name would raise an InvalidCastException.
        dt740_056 = CType(Tables("740_056"), _740_056DataTable)

        ' The check lets InitVars run on a set whose restored schema had no 740_056 table without
        ' a NullReferenceException.
        If dt740_056 IsNot Nothing Then
            dt740_056.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' Builds the default layout: it names the set, turns on constraint checking and registers a
    ''' new typed table whose own constructor has already created all columns.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_056"
        ' With EnforceConstraints True, adding a second row that repeats the five key values of an
        ' existing row throws a ConstraintException at once rather than when constraints are
        ' re-enabled.
        Me.EnforceConstraints = True
        ' The typed table's parameterless Friend constructor runs its own InitClass, so it arrives
        ' here with all 63 columns and the Uqc740_056 key.
        dt740_056 = New _740_056DataTable()
        ' Adding the table to Tables makes it reachable: InitVars and Clone look it up by the name
        ' 740_056, and GetTabellaByType scans Tables for it.
        Tables.Add(dt740_056)
    End Sub

    ''' <summary>
    ''' Returning False stops the designer and code serializers from persisting the Tables
    ''' collection, because construction recreates it through InitClass. Relations below is handled
    ''' the same way, and the shown code defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type equals objtype exactly, so a
    ''' subclass of the requested type does not match. It returns Nothing when no table matches. The
    ''' match is cast to DataTableBase, so requesting a type outside that hierarchy throws
    ''' InvalidCastException if such a table is present. With the single typed table here, passing
    ''' GetType(_740_056DataTable) returns it.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each t As DataTable In Tables
            ' Equals on Type objects compares exact identity, not assignability.
            If t.[GetType]().Equals(objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Typed access to the set's table. It returns the cached field, so its value reflects the last
    ''' InitClass or InitVars call rather than a fresh lookup in Tables.
    ''' </summary>
    Public ReadOnly Property _740_056() As _740_056DataTable
        Get
            Return dt740_056
        End Get
    End Property
    ''' <summary>
    ''' The base clone gives a new ds740_056 with the same schema and no rows. InitVars then rebinds
    ''' the clone's cached table and column fields by name to the objects the clone actually holds,
    ''' so its typed accessors never reach into this set's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_056 = CType(MyBase.Clone, ds740_056)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 740_056. Each column is kept in a private field so row properties avoid a
    ''' lookup by name on every access. InitClass fills these fields when the table builds its own
    ''' columns, and InitVars fills them when the columns come from elsewhere, such as a schema
    ''' merge or Clone. The table also enumerates its rows and finds one by the five-column key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_056DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references, one per column, declared in the same order in which InitClass
        ''' creates the columns. Each is Nothing until InitClass or InitVars has run for this
        ''' instance.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcDatVarCar As DataColumn
        Private dcOraVarCar As DataColumn
        Private dcPartNoAnag As DataColumn
        Private dcISA As DataColumn
        Private dcCodAtt As DataColumn
        Private dcTipoCont As DataColumn
        Private dcHc2 As DataColumn
        Private dcHc3 As DataColumn
        Private dcRedIrp As DataColumn
        Private dcCalc_ReddPerd As DataColumn
        Private dcHc4 As DataColumn
        Private dcHc5 As DataColumn
        Private dcHc6 As DataColumn
        Private dcCalcIvs As DataColumn
        Private dcHc7 As DataColumn
        Private dcHc8 As DataColumn
        Private dcHc9 As DataColumn
        Private dcCreOrdFondi As DataColumn
        Private dcHc10 As DataColumn
        Private dcHc12 As DataColumn
        Private dcQuoRit70 As DataColumn
        Private dcHc13 As DataColumn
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
        Private dcPrgTipoDichRed As DataColumn
        Private dcImpSostDaSP As DataColumn
        Private dcHc11 As DataColumn
        Private dcAttCess As DataColumn
        Private dcProvNolOcc_Ires As DataColumn
        Private dcReddCassaPrev As DataColumn
        Private dcImpContrEst As DataColumn
        Private dcPartAgevZFU As DataColumn
        Private dcHTipologiaI As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass, then assigns fixed values to five
        ''' properties inherited from DataTableBase. How those properties are used lies in that base
        ''' class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_056")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Used when restoring from a schema. It copies only the table name, creates no columns and
        ''' adds no Uqc740_056 constraint, so columns and any key come from the DataSet's Merge. The
        ''' same five base properties are set as in the parameterless constructor, so both paths
        ''' carry identical settings.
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
        ''' Looks up every column by name and caches it. A name absent from Columns leaves that
        ''' field Nothing, and the matching row property then fails on use, so a column renamed in
        ''' InitClass must be renamed here as well.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodFis = Columns("CodFis")
            dcSubIns = Columns("SubIns")
            dcProvenienza = Columns("Provenienza")
            dcCodAna = Columns("CodAna")
            dcDatVarAna = Columns("DatVarAna")
            dcOraVarAna = Columns("OraVarAna")
            dcDatVarCar = Columns("DatVarCar")
            dcOraVarCar = Columns("OraVarCar")
            dcPartNoAnag = Columns("PartNoAnag")
            dcISA = Columns("ISA")
            dcCodAtt = Columns("CodAtt")
            dcTipoCont = Columns("TipoCont")
            dcHc2 = Columns("Hc2")
            dcHc3 = Columns("Hc3")
            dcRedIrp = Columns("RedIrp")
            dcCalc_ReddPerd = Columns("Calc_ReddPerd")
            dcHc4 = Columns("Hc4")
            dcHc5 = Columns("Hc5")
            dcHc6 = Columns("Hc6")
            dcCalcIvs = Columns("CalcIvs")
            dcHc7 = Columns("Hc7")
            dcHc8 = Columns("Hc8")
            dcHc9 = Columns("Hc9")
            dcCreOrdFondi = Columns("CreOrdFondi")
            dcHc10 = Columns("Hc10")
            dcHc12 = Columns("Hc12")
            dcQuoRit70 = Columns("QuoRit70")
            dcHc13 = Columns("Hc13")
            dcQuoMaggAccCPB = Columns("QuoMaggAccCPB")
            dcCasellaCPB = Columns("CasellaCPB")
            dcReddCPB = Columns("ReddCPB")
            dcPerdCPB = Columns("PerdCPB")
            dcSogliaCPB = Columns("SogliaCPB")
            dcRedIrp_Flag = Columns("RedIrp_Flag")
            dcRedIrp_Ires = Columns("RedIrp_Ires")
            dcSocNoOp = Columns("SocNoOp")
            dcCognome = Columns("Cognome")
            dcNome = Columns("Nome")
            dcTelefono = Columns("Telefono")
            dcCodComR = Columns("CodComR")
            dcComRes = Columns("ComRes")
            dcProRes = Columns("ProRes")
            dcIndRes = Columns("IndRes")
            dcCapRes = Columns("CapRes")
            dcPrgTipoDichRed = Columns("PrgTipoDichRed")
            dcImpSostDaSP = Columns("ImpSostDaSP")
            dcHc11 = Columns("Hc11")
            dcAttCess = Columns("AttCess")
            dcProvNolOcc_Ires = Columns("ProvNolOcc_Ires")
            dcReddCassaPrev = Columns("ReddCassaPrev")
            dcImpContrEst = Columns("ImpContrEst")
            dcPartAgevZFU = Columns("PartAgevZFU")
            dcHTipologiaI = Columns("HTipologiaI")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 63 columns in a fixed order, each mapped as an XML element with no
        ''' expression. String columns get a MaxLength, so ADO.NET rejects any longer value that
        ''' reaches the column with an ArgumentException. Numeric columns use the Int16, Int32,
        ''' Int64 or Decimal ranges. Five columns carry a PK flag in ExtendedProperties, and the
        ''' constraint at the end defines the table's actual primary key.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG holds at most one character, so a two-character value such as "AB" is rejected
            ' by the column.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            ' DatVar allows 6 characters and OraVar 4, while DatVarAna, DatVarCar, OraVarAna and
            ' OraVarCar below allow 8, 8, 6 and 6.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK entry is metadata in ExtendedProperties only and does not create a key in the
            ' DataTable. Of the five flagged columns, ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom are also in the Uqc740_056 key, while CodFis and SubIns are not.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
            ' CodFis accepts up to 16 characters and is flagged PK, but it is not part of the
            ' constraint below, so two rows may share a CodFis value.
            dcCodFis.MaxLength = 16
            dcCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodFis)
            dcSubIns = New DataColumn("SubIns", GetType(System.String), Nothing, MappingType.Element)
            dcSubIns.MaxLength = 1
            dcSubIns.ExtendedProperties.Add("PK", True)
            Columns.Add(dcSubIns)
            ' Int16 column, so values must lie in the Short range of -32768 to 32767.
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcProvenienza)
            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, MappingType.Element)
            ' CodAna allows up to 12 characters.
            dcCodAna.MaxLength = 12
            Columns.Add(dcCodAna)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarAna.MaxLength = 8
            Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarAna.MaxLength = 6
            Columns.Add(dcOraVarAna)
            dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarCar.MaxLength = 8
            Columns.Add(dcDatVarCar)
            dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarCar.MaxLength = 6
            Columns.Add(dcOraVarCar)
            dcPartNoAnag = New DataColumn("PartNoAnag", GetType(System.String), Nothing, MappingType.Element)
            dcPartNoAnag.MaxLength = 1
            Columns.Add(dcPartNoAnag)
            dcISA = New DataColumn("ISA", GetType(System.String), Nothing, MappingType.Element)
            dcISA.MaxLength = 1
            Columns.Add(dcISA)
            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, MappingType.Element)
            dcCodAtt.MaxLength = 6
            Columns.Add(dcCodAtt)
            ' TipoCont is an Int16 column. The row setter additionally restricts it to 0, 1 or 2,
            ' but the column itself accepts any Short.
            dcTipoCont = New DataColumn("TipoCont", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcTipoCont)
            dcHc2 = New DataColumn("Hc2", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcHc2)
            ' Decimal column, read on the row through GetFieldDec rather than the Long helper;
            ' QuoMaggAccCPB is the only other Decimal column.
            dcHc3 = New DataColumn("Hc3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcHc3)
            ' Int64 column, exposed on the row as Long together with an extra read-only overload
            ' that takes bolNegative.
            dcRedIrp = New DataColumn("RedIrp", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcRedIrp)
            dcCalc_ReddPerd = New DataColumn("Calc_ReddPerd", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalc_ReddPerd)
            dcHc4 = New DataColumn("Hc4", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc4)
            dcHc5 = New DataColumn("Hc5", GetType(System.String), Nothing, MappingType.Element)
            dcHc5.MaxLength = 1
            Columns.Add(dcHc5)
            dcHc6 = New DataColumn("Hc6", GetType(System.String), Nothing, MappingType.Element)
            dcHc6.MaxLength = 1
            Columns.Add(dcHc6)
            dcCalcIvs = New DataColumn("CalcIvs", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcIvs)
            dcHc7 = New DataColumn("Hc7", GetType(System.String), Nothing, MappingType.Element)
            dcHc7.MaxLength = 1
            Columns.Add(dcHc7)
            dcHc8 = New DataColumn("Hc8", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc8)
            dcHc9 = New DataColumn("Hc9", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc9)
            dcCreOrdFondi = New DataColumn("CreOrdFondi", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcCreOrdFondi)
            dcHc10 = New DataColumn("Hc10", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc10)
            dcHc12 = New DataColumn("Hc12", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc12)
            dcQuoRit70 = New DataColumn("QuoRit70", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcQuoRit70)
            dcHc13 = New DataColumn("Hc13", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcHc13)
            dcQuoMaggAccCPB = New DataColumn("QuoMaggAccCPB", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcQuoMaggAccCPB)
            dcCasellaCPB = New DataColumn("CasellaCPB", GetType(System.String), Nothing, MappingType.Element)
            dcCasellaCPB.MaxLength = 1
            Columns.Add(dcCasellaCPB)
            dcReddCPB = New DataColumn("ReddCPB", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcReddCPB)
            dcPerdCPB = New DataColumn("PerdCPB", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcPerdCPB)
            dcSogliaCPB = New DataColumn("SogliaCPB", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcSogliaCPB)
            dcRedIrp_Flag = New DataColumn("RedIrp_Flag", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcRedIrp_Flag)
            dcRedIrp_Ires = New DataColumn("RedIrp_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcRedIrp_Ires)
            dcSocNoOp = New DataColumn("SocNoOp", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcSocNoOp)
            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, MappingType.Element)
            ' Cognome allows 20 characters, Nome 18 and Telefono 14.
            dcCognome.MaxLength = 20
            Columns.Add(dcCognome)
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, MappingType.Element)
            dcNome.MaxLength = 18
            Columns.Add(dcNome)
            dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, MappingType.Element)
            dcTelefono.MaxLength = 14
            Columns.Add(dcTelefono)
            dcCodComR = New DataColumn("CodComR", GetType(System.String), Nothing, MappingType.Element)
            dcCodComR.MaxLength = 4
            Columns.Add(dcCodComR)
            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, MappingType.Element)
            ' ComRes allows 28 characters, IndRes 30, ProRes 2, CapRes 5 and CodComR 4.
            dcComRes.MaxLength = 28
            Columns.Add(dcComRes)
            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, MappingType.Element)
            dcProRes.MaxLength = 2
            Columns.Add(dcProRes)
            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, MappingType.Element)
            dcIndRes.MaxLength = 30
            Columns.Add(dcIndRes)
            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, MappingType.Element)
            dcCapRes.MaxLength = 5
            Columns.Add(dcCapRes)
            dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcPrgTipoDichRed)
            dcImpSostDaSP = New DataColumn("ImpSostDaSP", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcImpSostDaSP)
            dcHc11 = New DataColumn("Hc11", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcHc11)
            dcAttCess = New DataColumn("AttCess", GetType(System.String), Nothing, MappingType.Element)
            dcAttCess.MaxLength = 1
            Columns.Add(dcAttCess)
            dcProvNolOcc_Ires = New DataColumn("ProvNolOcc_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcProvNolOcc_Ires)
            dcReddCassaPrev = New DataColumn("ReddCassaPrev", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcReddCassaPrev)
            dcImpContrEst = New DataColumn("ImpContrEst", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcImpContrEst)
            dcPartAgevZFU = New DataColumn("PartAgevZFU", GetType(System.String), Nothing, MappingType.Element)
            dcPartAgevZFU.MaxLength = 1
            Columns.Add(dcPartAgevZFU)
            dcHTipologiaI = New DataColumn("HTipologiaI", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcHTipologiaI)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            ' Sys_NumArc holds at most 3 characters and is the fourth column of the key.
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is an auto-numbered Int32 that cannot be DBNull. In a fresh table,
            ' successive new rows receive 1, 2, 3 and so on. As the last key column, it keeps two
            ' rows distinct even when their other four key values are equal.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and forbids DBNull, so a row must have it set before
            ' Add_740_056Row; otherwise Rows.Add throws a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' Adds a unique constraint with isPrimaryKey True, which makes these five columns, in
            ' this order, the table's PrimaryKey. FindByKey relies on that key and on this column
            ' order. While constraints are enforced, adding a row whose five values repeat an
            ' existing row throws a ConstraintException.
            Constraints.Add(New UniqueConstraint( _
                            "Uqc740_056", _
                            New DataColumn() _
                                {dcChiavePadreDic, _
                                dcChiavePadreCustom, _
                                dcChiaveCustom, _
                        dcSys_NumArc, _
                        dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Read-only accessors that return the cached column fields set by InitClass or InitVars.
        ''' They return Nothing on a table whose columns have not been bound.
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property SubInsColumn() As DataColumn
            Get
                Return dcSubIns
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property
        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property
        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property
        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property
        Public ReadOnly Property DatVarCarColumn() As DataColumn
            Get
                Return dcDatVarCar
            End Get
        End Property
        Public ReadOnly Property OraVarCarColumn() As DataColumn
            Get
                Return dcOraVarCar
            End Get
        End Property
        Public ReadOnly Property PartNoAnagColumn() As DataColumn
            Get
                Return dcPartNoAnag
            End Get
        End Property
        Public ReadOnly Property ISAColumn() As DataColumn
            Get
                Return dcISA
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property
        Public ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return dcTipoCont
            End Get
        End Property
        Public ReadOnly Property Hc2Column() As DataColumn
            Get
                Return dcHc2
            End Get
        End Property
        Public ReadOnly Property Hc3Column() As DataColumn
            Get
                Return dcHc3
            End Get
        End Property
        Public ReadOnly Property RedIrpColumn() As DataColumn
            Get
                Return dcRedIrp
            End Get
        End Property
        Public ReadOnly Property Calc_ReddPerdColumn() As DataColumn
            Get
                Return dcCalc_ReddPerd
            End Get
        End Property
        Public ReadOnly Property Hc4Column() As DataColumn
            Get
                Return dcHc4
            End Get
        End Property
        Public ReadOnly Property Hc5Column() As DataColumn
            Get
                Return dcHc5
            End Get
        End Property
        Public ReadOnly Property Hc6Column() As DataColumn
            Get
                Return dcHc6
            End Get
        End Property
        Public ReadOnly Property CalcIvsColumn() As DataColumn
            Get
                Return dcCalcIvs
            End Get
        End Property
        Public ReadOnly Property Hc7Column() As DataColumn
            Get
                Return dcHc7
            End Get
        End Property
        Public ReadOnly Property Hc8Column() As DataColumn
            Get
                Return dcHc8
            End Get
        End Property
        Public ReadOnly Property Hc9Column() As DataColumn
            Get
                Return dcHc9
            End Get
        End Property
        Public ReadOnly Property CreOrdFondiColumn() As DataColumn
            Get
                Return dcCreOrdFondi
            End Get
        End Property
        Public ReadOnly Property Hc10Column() As DataColumn
            Get
                Return dcHc10
            End Get
        End Property
        Public ReadOnly Property Hc12Column() As DataColumn
            Get
                Return dcHc12
            End Get
        End Property
        Public ReadOnly Property QuoRit70Column() As DataColumn
            Get
                Return dcQuoRit70
            End Get
        End Property
        Public ReadOnly Property Hc13Column() As DataColumn
            Get
                Return dcHc13
            End Get
        End Property
        Public ReadOnly Property QuoMaggAccCPBColumn() As DataColumn
            Get
                Return dcQuoMaggAccCPB
            End Get
        End Property
        Public ReadOnly Property CasellaCPBColumn() As DataColumn
            Get
                Return dcCasellaCPB
            End Get
        End Property
        Public ReadOnly Property ReddCPBColumn() As DataColumn
            Get
                Return dcReddCPB
            End Get
        End Property
        Public ReadOnly Property PerdCPBColumn() As DataColumn
            Get
                Return dcPerdCPB
            End Get
        End Property
        Public ReadOnly Property SogliaCPBColumn() As DataColumn
            Get
                Return dcSogliaCPB
            End Get
        End Property
        Public ReadOnly Property RedIrp_FlagColumn() As DataColumn
            Get
                Return dcRedIrp_Flag
            End Get
        End Property
        Public ReadOnly Property RedIrp_IresColumn() As DataColumn
            Get
                Return dcRedIrp_Ires
            End Get
        End Property
        Public ReadOnly Property SocNoOpColumn() As DataColumn
            Get
                Return dcSocNoOp
            End Get
        End Property
        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property
        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property
        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return dcTelefono
            End Get
        End Property
        Public ReadOnly Property CodComRColumn() As DataColumn
            Get
                Return dcCodComR
            End Get
        End Property
        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return dcComRes
            End Get
        End Property
        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return dcProRes
            End Get
        End Property
        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return dcIndRes
            End Get
        End Property
        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return dcCapRes
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property ImpSostDaSPColumn() As DataColumn
            Get
                Return dcImpSostDaSP
            End Get
        End Property
        Public ReadOnly Property Hc11Column() As DataColumn
            Get
                Return dcHc11
            End Get
        End Property
        Public ReadOnly Property AttCessColumn() As DataColumn
            Get
                Return dcAttCess
            End Get
        End Property
        Public ReadOnly Property ProvNolOcc_IresColumn() As DataColumn
            Get
                Return dcProvNolOcc_Ires
            End Get
        End Property
        Public ReadOnly Property ReddCassaPrevColumn() As DataColumn
            Get
                Return dcReddCassaPrev
            End Get
        End Property
        Public ReadOnly Property ImpContrEstColumn() As DataColumn
            Get
                Return dcImpContrEst
            End Get
        End Property
        Public ReadOnly Property PartAgevZFUColumn() As DataColumn
            Get
                Return dcPartAgevZFU
            End Get
        End Property
        Public ReadOnly Property HTipologiaIColumn() As DataColumn
            Get
                Return dcHTipologiaI
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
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
        ''' Number of entries in Rows. Rows marked Deleted stay in the collection until changes are
        ''' accepted, so they are counted too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default indexer by position that casts the row at index to the typed row. An index
        ''' outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_056Row
            Get
                Return CType(Rows(index), _740_056Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone builds a new table of this type with copies of the columns and no rows.
        ''' InitVars then points the clone's cached fields at those copies, so the clone's row
        ''' properties read its own columns rather than this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_056DataTable = CType(MyBase.Clone, _740_056DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the result is always a _740_056Row. The
        ''' row is detached and already has its Sys_Identity value, and it joins the table only
        ''' through Add_740_056Row.
        ''' </summary>
        Public Function New_740_056Row() As _740_056Row
            Return CType(NewRow, _740_056Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it Deleted, so no
        ''' pending deletion remains for a later update.
        ''' </summary>
        Public Sub Remove_740_056Row(ByVal row As _740_056Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the checks set up in InitClass. Sys_NumDic must not be DBNull, and the five
        ''' key values must not repeat those of an existing row, or Rows.Add throws.
        ''' </summary>
        Public Sub Add_740_056Row(ByVal row As _740_056Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Implements IEnumerable, so For Each over the table yields the DataRow objects in Rows;
        ''' callers cast each one to _740_056Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Factory hook that NewRow and row loading use to create typed rows instead of plain
        ''' DataRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_056Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET which row type this table creates, so row arrays it builds internally are
        ''' typed as _740_056Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_056Row)
        End Function

        ''' <summary>
        ''' Finds a row by the primary key defined in InitClass and returns Nothing when no row
        ''' matches. For example, FindByKey("A001", "B01", "C01", "001", 5) matches only a row whose
        ''' Sys_Identity is 5 and whose other four key strings equal those values. Rows.Find throws
        ''' a MissingPrimaryKeyException on a table that has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, _
                                ByVal ChiavePadreCustom As String, _
                                ByVal ChiaveCustom As String, _
                        ByVal Sys_NumArc As String, _
                        ByVal Sys_Identity As Int32) As _740_056Row
            ' The array order mirrors the constraint: the three Chiave strings, then Sys_NumArc,
            ' then Sys_Identity. Any other order would compare values against the wrong key
            ' columns.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_056Row)
        End Function


    End Class



    ''' <summary>
    ''' Typed row. Each property reads through a GetField helper of DataRowBase, passing the current
    ''' column value and the column name, and writes through SetField with the same column. Long and
    ''' Decimal columns also have a read-only overload that forwards a bolNegative flag, for which
    ''' the plain getter passes False. Six Short setters first check the value against a fixed list
    ''' of codes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_056Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor so properties can
        ''' reach the cached column fields without casting on each access.
        ''' </summary>
        Private dt740_056 As _740_056DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is set by the builder, and rows of this type are created only through
            ' NewRowFromBuilder of _740_056DataTable, so the cast holds.
            dt740_056 = CType(Table, _740_056DataTable)
        End Sub

        ''' <summary>
        ''' The getter hands GetFieldString both the raw column value and the column name. The
        ''' setter hands SetField the column value, the new value and the name. Handling of DBNull
        ''' and conversion belongs to those DataRowBase helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_056.FLAGColumn), dt740_056.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.FLAGColumn), Value, dt740_056.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_056.DatVarColumn), dt740_056.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.DatVarColumn), Value, dt740_056.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_056.OraVarColumn), dt740_056.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.OraVarColumn), Value, dt740_056.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_056.FlagEditColumn), dt740_056.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.FlagEditColumn), Value, dt740_056.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of the five key columns. Its value is one of the inputs FindByKey matches and one
        ''' of the values the unique key compares on add.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_056.ChiavePadreDicColumn), dt740_056.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ChiavePadreDicColumn), Value, dt740_056.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_056.ChiavePadreCustomColumn), dt740_056.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ChiavePadreCustomColumn), Value, dt740_056.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_056.ChiaveCustomColumn), dt740_056.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ChiaveCustomColumn), Value, dt740_056.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodFis is limited to 16 characters by its column, and it does not take part in the
        ''' table's key.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt740_056.CodFisColumn), dt740_056.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CodFisColumn), Value, dt740_056.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property SubIns() As String
            Get
                Return GetFieldString(Me(dt740_056.SubInsColumn), dt740_056.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.SubInsColumn), Value, dt740_056.SubInsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short property without a code check, unlike TipoCont below, so any Short value is passed
        ''' on to SetField.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt740_056.ProvenienzaColumn), dt740_056.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_056.ProvenienzaColumn), Value, dt740_056.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property CodAna() As String
            Get
                Return GetFieldString(Me(dt740_056.CodAnaColumn), dt740_056.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CodAnaColumn), Value, dt740_056.CodAnaColumn.ColumnName)
            End Set
        End Property
        Public Property DatVarAna() As String
            Get
                Return GetFieldString(Me(dt740_056.DatVarAnaColumn), dt740_056.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.DatVarAnaColumn), Value, dt740_056.DatVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarAna() As String
            Get
                Return GetFieldString(Me(dt740_056.OraVarAnaColumn), dt740_056.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.OraVarAnaColumn), Value, dt740_056.OraVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property DatVarCar() As String
            Get
                Return GetFieldString(Me(dt740_056.DatVarCarColumn), dt740_056.DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.DatVarCarColumn), Value, dt740_056.DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarCar() As String
            Get
                Return GetFieldString(Me(dt740_056.OraVarCarColumn), dt740_056.OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.OraVarCarColumn), Value, dt740_056.OraVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property PartNoAnag() As String
            Get
                Return GetFieldString(Me(dt740_056.PartNoAnagColumn), dt740_056.PartNoAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.PartNoAnagColumn), Value, dt740_056.PartNoAnagColumn.ColumnName)
            End Set
        End Property
        Public Property ISA() As String
            Get
                Return GetFieldString(Me(dt740_056.ISAColumn), dt740_056.ISAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ISAColumn), Value, dt740_056.ISAColumn.ColumnName)
            End Set
        End Property
        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt740_056.CodAttColumn), dt740_056.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CodAttColumn), Value, dt740_056.CodAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoCont reads like any other Short column, but its setter admits only three codes.
        ''' </summary>
        Public Property TipoCont() As Short
            Get
                Return GetFieldShort(Me(dt740_056.TipoContColumn), dt740_056.TipoContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Membership test by substring. A Short's text holds digits and possibly a minus
                ' sign but never a pipe, so only the listed single digits can match. For 2, "2" is
                ' found and stored. For 3 or 12, neither "3" nor "12" occurs in "0|1|2", so the
                ' value is refused.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' A refused value shows a modal message box, in Italian, naming the value and
                    ' the column, and leaves the stored value as it was. Nothing is thrown, so a
                    ' caller cannot tell from the setter that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCont della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.TipoContColumn), Value, dt740_056.TipoContColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Hc2 is a Short column restricted by its setter to the codes 0 through 8.
        ''' </summary>
        Public Property Hc2() As Short
            Get
                Return GetFieldShort(Me(dt740_056.Hc2Column), dt740_056.Hc2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 9 or -1 is refused, because neither "9" nor "-1" occurs anywhere in the list.
                If Not "0|1|2|3|4|5|6|7|8".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Hc2 della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.Hc2Column), Value, dt740_056.Hc2Column.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Decimal property whose plain getter calls GetFieldDec with False, which makes it equal
        ''' to Hc3(False) below.
        ''' </summary>
        Public Property Hc3() As Decimal
            Get
                Return GetFieldDec(Me(dt740_056.Hc3Column), dt740_056.Hc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_056.Hc3Column), Value, dt740_056.Hc3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards the caller's bolNegative to GetFieldDec, so Hc3(False) returns
        ''' exactly what Hc3 does.
        ''' </summary>
        Public ReadOnly Property Hc3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_056.Hc3Column), dt740_056.Hc3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long property backed by GetFieldlong. The pairing of a plain getter that passes False
        ''' with a read-only overload that passes bolNegative repeats for every Long and Decimal
        ''' column below.
        ''' </summary>
        Public Property RedIrp() As Long
            Get
                Return GetFieldlong(Me(dt740_056.RedIrpColumn), dt740_056.RedIrpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.RedIrpColumn), Value, dt740_056.RedIrpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.RedIrpColumn), dt740_056.RedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Calc_ReddPerd is a Short without a value list, so any Short is forwarded.
        ''' </summary>
        Public Property Calc_ReddPerd() As Short
            Get
                Return GetFieldShort(Me(dt740_056.Calc_ReddPerdColumn), dt740_056.Calc_ReddPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_056.Calc_ReddPerdColumn), Value, dt740_056.Calc_ReddPerdColumn.ColumnName)
            End Set
        End Property
        Public Property Hc4() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc4Column), dt740_056.Hc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc4Column), Value, dt740_056.Hc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc4Column), dt740_056.Hc4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Hc5 is a one-character string column; Hc6 and Hc7 below share the same one-character
        ''' limit.
        ''' </summary>
        Public Property Hc5() As String
            Get
                Return GetFieldString(Me(dt740_056.Hc5Column), dt740_056.Hc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.Hc5Column), Value, dt740_056.Hc5Column.ColumnName)
            End Set
        End Property
        Public Property Hc6() As String
            Get
                Return GetFieldString(Me(dt740_056.Hc6Column), dt740_056.Hc6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.Hc6Column), Value, dt740_056.Hc6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CalcIvs is a Short column whose setter admits four codes and leaves a gap.
        ''' </summary>
        Public Property CalcIvs() As Short
            Get
                Return GetFieldShort(Me(dt740_056.CalcIvsColumn), dt740_056.CalcIvsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 0, 1, 2 and 4 are stored, while 3 is refused because "3" does not occur in
                ' "0|1|2|4".
                If Not "0|1|2|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcIvs della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.CalcIvsColumn), Value, dt740_056.CalcIvsColumn.ColumnName)
                End If

            End Set
        End Property
        Public Property Hc7() As String
            Get
                Return GetFieldString(Me(dt740_056.Hc7Column), dt740_056.Hc7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.Hc7Column), Value, dt740_056.Hc7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Hc8 has no range check in its setter, so any Long reaches SetField; the same holds for
        ''' the Long properties that follow.
        ''' </summary>
        Public Property Hc8() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc8Column), dt740_056.Hc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc8Column), Value, dt740_056.Hc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc8Column), dt740_056.Hc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Hc9() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc9Column), dt740_056.Hc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc9Column), Value, dt740_056.Hc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc9Column), dt740_056.Hc9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreOrdFondi() As Long
            Get
                Return GetFieldlong(Me(dt740_056.CreOrdFondiColumn), dt740_056.CreOrdFondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.CreOrdFondiColumn), Value, dt740_056.CreOrdFondiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreOrdFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.CreOrdFondiColumn), dt740_056.CreOrdFondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Hc10() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc10Column), dt740_056.Hc10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc10Column), Value, dt740_056.Hc10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc10Column), dt740_056.Hc10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Hc12() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc12Column), dt740_056.Hc12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc12Column), Value, dt740_056.Hc12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc12Column), dt740_056.Hc12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuoRit70() As Long
            Get
                Return GetFieldlong(Me(dt740_056.QuoRit70Column), dt740_056.QuoRit70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.QuoRit70Column), Value, dt740_056.QuoRit70Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoRit70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.QuoRit70Column), dt740_056.QuoRit70Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Hc13() As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc13Column), dt740_056.Hc13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.Hc13Column), Value, dt740_056.Hc13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Hc13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.Hc13Column), dt740_056.Hc13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' QuoMaggAccCPB is the second Decimal column after Hc3, so it uses GetFieldDec in both
        ''' getters.
        ''' </summary>
        Public Property QuoMaggAccCPB() As Decimal
            Get
                Return GetFieldDec(Me(dt740_056.QuoMaggAccCPBColumn), dt740_056.QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_056.QuoMaggAccCPBColumn), Value, dt740_056.QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_056.QuoMaggAccCPBColumn), dt740_056.QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CasellaCPB is a one-character string column.
        ''' </summary>
        Public Property CasellaCPB() As String
            Get
                Return GetFieldString(Me(dt740_056.CasellaCPBColumn), dt740_056.CasellaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CasellaCPBColumn), Value, dt740_056.CasellaCPBColumn.ColumnName)
            End Set
        End Property
        Public Property ReddCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_056.ReddCPBColumn), dt740_056.ReddCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.ReddCPBColumn), Value, dt740_056.ReddCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.ReddCPBColumn), dt740_056.ReddCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_056.PerdCPBColumn), dt740_056.PerdCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.PerdCPBColumn), Value, dt740_056.PerdCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.PerdCPBColumn), dt740_056.PerdCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SogliaCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_056.SogliaCPBColumn), dt740_056.SogliaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.SogliaCPBColumn), Value, dt740_056.SogliaCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.SogliaCPBColumn), dt740_056.SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RedIrp_Flag is a Short column whose setter admits only two codes.
        ''' </summary>
        Public Property RedIrp_Flag() As Short
            Get
                Return GetFieldShort(Me(dt740_056.RedIrp_FlagColumn), dt740_056.RedIrp_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 pass, so 2 or -1 is refused with the message box and the stored
                ' value stays unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RedIrp_Flag della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.RedIrp_FlagColumn), Value, dt740_056.RedIrp_FlagColumn.ColumnName)
                End If

            End Set
        End Property
        Public Property RedIrp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_056.RedIrp_IresColumn), dt740_056.RedIrp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.RedIrp_IresColumn), Value, dt740_056.RedIrp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.RedIrp_IresColumn), dt740_056.RedIrp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SocNoOp is an Int64 column, so it uses the Long helpers and has a bolNegative overload
        ''' like the other Long properties.
        ''' </summary>
        Public Property SocNoOp() As Long
            Get
                Return GetFieldlong(Me(dt740_056.SocNoOpColumn), dt740_056.SocNoOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.SocNoOpColumn), Value, dt740_056.SocNoOpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SocNoOp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.SocNoOpColumn), dt740_056.SocNoOpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Cognome is limited to 20 characters by its column, and Nome below to 18.
        ''' </summary>
        Public Property Cognome() As String
            Get
                Return GetFieldString(Me(dt740_056.CognomeColumn), dt740_056.CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CognomeColumn), Value, dt740_056.CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property Nome() As String
            Get
                Return GetFieldString(Me(dt740_056.NomeColumn), dt740_056.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.NomeColumn), Value, dt740_056.NomeColumn.ColumnName)
            End Set
        End Property
        Public Property Telefono() As String
            Get
                Return GetFieldString(Me(dt740_056.TelefonoColumn), dt740_056.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.TelefonoColumn), Value, dt740_056.TelefonoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComR holds up to 4 characters, and ComRes, ProRes and IndRes below allow 28, 2 and
        ''' 30.
        ''' </summary>
        Public Property CodComR() As String
            Get
                Return GetFieldString(Me(dt740_056.CodComRColumn), dt740_056.CodComRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CodComRColumn), Value, dt740_056.CodComRColumn.ColumnName)
            End Set
        End Property
        Public Property ComRes() As String
            Get
                Return GetFieldString(Me(dt740_056.ComResColumn), dt740_056.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ComResColumn), Value, dt740_056.ComResColumn.ColumnName)
            End Set
        End Property
        Public Property ProRes() As String
            Get
                Return GetFieldString(Me(dt740_056.ProResColumn), dt740_056.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.ProResColumn), Value, dt740_056.ProResColumn.ColumnName)
            End Set
        End Property
        Public Property IndRes() As String
            Get
                Return GetFieldString(Me(dt740_056.IndResColumn), dt740_056.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.IndResColumn), Value, dt740_056.IndResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CapRes holds at most 5 characters by its column.
        ''' </summary>
        Public Property CapRes() As String
            Get
                Return GetFieldString(Me(dt740_056.CapResColumn), dt740_056.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.CapResColumn), Value, dt740_056.CapResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PrgTipoDichRed is a Short with no value list, unlike the validated Short setters.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return GetFieldShort(Me(dt740_056.PrgTipoDichRedColumn), dt740_056.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_056.PrgTipoDichRedColumn), Value, dt740_056.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property
        Public Property ImpSostDaSP() As Long
            Get
                Return GetFieldlong(Me(dt740_056.ImpSostDaSPColumn), dt740_056.ImpSostDaSPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.ImpSostDaSPColumn), Value, dt740_056.ImpSostDaSPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSostDaSP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.ImpSostDaSPColumn), dt740_056.ImpSostDaSPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Hc11 is a Short column whose setter admits six codes and leaves one gap.
        ''' </summary>
        Public Property Hc11() As Short
            Get
                Return GetFieldShort(Me(dt740_056.Hc11Column), dt740_056.Hc11Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 0, 1, 3, 4, 5 and 6 are stored, while 2 is refused because "2" does not occur in
                ' "0|1|3|4|5|6".
                If Not "0|1|3|4|5|6".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Hc11 della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.Hc11Column), Value, dt740_056.Hc11Column.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' AttCess is a one-character string column, and so is PartAgevZFU below.
        ''' </summary>
        Public Property AttCess() As String
            Get
                Return GetFieldString(Me(dt740_056.AttCessColumn), dt740_056.AttCessColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.AttCessColumn), Value, dt740_056.AttCessColumn.ColumnName)
            End Set
        End Property
        Public Property ProvNolOcc_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_056.ProvNolOcc_IresColumn), dt740_056.ProvNolOcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.ProvNolOcc_IresColumn), Value, dt740_056.ProvNolOcc_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvNolOcc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.ProvNolOcc_IresColumn), dt740_056.ProvNolOcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddCassaPrev() As Long
            Get
                Return GetFieldlong(Me(dt740_056.ReddCassaPrevColumn), dt740_056.ReddCassaPrevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.ReddCassaPrevColumn), Value, dt740_056.ReddCassaPrevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCassaPrev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.ReddCassaPrevColumn), dt740_056.ReddCassaPrevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpContrEst() As Long
            Get
                Return GetFieldlong(Me(dt740_056.ImpContrEstColumn), dt740_056.ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_056.ImpContrEstColumn), Value, dt740_056.ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_056.ImpContrEstColumn), dt740_056.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PartAgevZFU() As String
            Get
                Return GetFieldString(Me(dt740_056.PartAgevZFUColumn), dt740_056.PartAgevZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.PartAgevZFUColumn), Value, dt740_056.PartAgevZFUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' HTipologiaI is a Short column whose setter admits a contiguous run of codes.
        ''' </summary>
        Public Property HTipologiaI() As Short
            Get
                Return GetFieldShort(Me(dt740_056.HTipologiaIColumn), dt740_056.HTipologiaIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 0 through 4 are stored, while 5 or any larger value is refused with the message
                ' box.
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna HTipologiaI della tabella 740_056", Value.ToString))
                Else
                    SetField(Me(dt740_056.HTipologiaIColumn), Value, dt740_056.HTipologiaIColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc holds up to 3 characters and is the fourth key column, so changing it changes
        ''' what FindByKey matches.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_056.Sys_NumArcColumn), dt740_056.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_056.Sys_NumArcColumn), Value, dt740_056.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column auto-numbers Sys_Identity, and it is the last key column. A value set by hand
        ''' on a row in the table must still keep the five-column key unique, or the write is
        ''' rejected while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_056.Sys_IdentityColumn), dt740_056.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_056.Sys_IdentityColumn), Value, dt740_056.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column forbids DBNull and has no default, so this value must be set before the row
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt740_056.Sys_NumDicColumn), dt740_056.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_056.Sys_NumDicColumn), Value, dt740_056.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class

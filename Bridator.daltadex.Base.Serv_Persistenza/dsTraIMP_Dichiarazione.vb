' Typed DataSet with five tables: IMP_001 is the root, IMP_044, IMP_072 and IMP_088 are its
' children, and IMP_280 is a child of IMP_072, all linked by cascading foreign keys and matching
' relations. A new instance builds this schema in InitClass. A deserialized one rebuilds its
' tables from the embedded XmlSchema, merges that schema in and then reloads the row data. The
' private table and relation fields only cache objects held in the base collections, so InitVars
' must run whenever those collections are replaced, as after deserialization and Clone. The nested
' _IMP_001DataTable caches its column objects the same way through its own InitVars.
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    ''' <summary>
    ''' These five fields cache tables held in MyBase.Tables. After deserialization any of them can
    ''' be Nothing when the schema lacked that table name, and the read-only properties below pass
    ''' that Nothing straight through.
    ''' </summary>
    Private dtIMP_001 As _IMP_001DataTable
    Private dtIMP_044 As _IMP_044DataTable
    Private dtIMP_072 As _IMP_072DataTable
    Private dtIMP_088 As _IMP_088DataTable
    Private dtIMP_280 As _IMP_280DataTable
    ''' <summary>
    ''' Each relation field has the same name as the foreign-key constraint built beside it in
    ''' InitClass, and InitVars looks it up again by that name.
    ''' </summary>
    Private drlIMP_001IMP_044 As DataRelation
    Private drlIMP_001IMP_072 As DataRelation
    Private drlIMP_001IMP_088 As DataRelation
    Private drlIMP_072IMP_280 As DataRelation

    ''' <summary>
    ''' Creates an empty instance whose schema, with all five tables and four relations present,
    ''' comes entirely from InitClass.
    ''' </summary>
    Public Sub New()
        Call MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor with the standard ISerializable signature. With no explicit base
    ''' call, VB runs the parameterless base constructor first. GetValue throws if the "XmlSchema"
    ''' entry is absent, so the Else branch runs only for an entry stored as Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (strSchema IsNot Nothing) Then
            ' The schema is read into a throwaway DataSet so each table named there can be
            ' re-created as its typed class before Merge fills in columns, relations and
            ' constraints. Only names present in the schema get a typed table. For example, a
            ' schema holding only IMP_001 and IMP_072 leaves the other three table fields Nothing
            ' after InitVars.
            Dim dsTemp As DataSet = New DataSet()
            dsTemp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (dsTemp.Tables("IMP_001")) Is Nothing) Then
                ' The DataTable-taking constructor copies only the table name, so this typed table
                ' starts without columns; Merge below adds them from dsTemp's table of the same
                ' name.
                MyBase.Tables.Add(New _IMP_001DataTable(dsTemp.Tables("IMP_001")))
            End If
            If (Not (dsTemp.Tables("IMP_044")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_044DataTable(dsTemp.Tables("IMP_044")))
            End If
            If (Not (dsTemp.Tables("IMP_072")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_072DataTable(dsTemp.Tables("IMP_072")))
            End If
            If (Not (dsTemp.Tables("IMP_088")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_088DataTable(dsTemp.Tables("IMP_088")))
            End If
            If (Not (dsTemp.Tables("IMP_280")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_280DataTable(dsTemp.Tables("IMP_280")))
            End If
            ' The serialized name and constraint setting replace the values InitClass would
            ' otherwise have set.
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, columns, relations and
            ' constraints missing from Me are added from dsTemp. Because dsTemp read only a
            ' schema, no rows arrive here.
            Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because only then do the typed tables hold their columns and the
            ' relations exist under their names.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both paths, after the tables are in place, so the DataSet base can read the
        ' serialized row data into them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds every cached field by name after the base collections change. Tables("name"),
    ''' Relations("name") and Columns("name") return Nothing for an unknown name, so a missing entry
    ''' leaves its field Nothing instead of failing. A table found under the right name but of
    ''' another type makes CType throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIMP_001 = CType(MyBase.Tables("IMP_001"), _IMP_001DataTable)
        ' The table's own InitVars is skipped when that table is absent, which keeps a partial
        ' schema usable.
        If (Not (Me.dtIMP_001) Is Nothing) Then
            Me.dtIMP_001.InitVars()
        End If
        Me.dtIMP_044 = CType(MyBase.Tables("IMP_044"), _IMP_044DataTable)
        If (Not (Me.dtIMP_044) Is Nothing) Then
            Me.dtIMP_044.InitVars()
        End If
        Me.dtIMP_072 = CType(MyBase.Tables("IMP_072"), _IMP_072DataTable)
        If (Not (Me.dtIMP_072) Is Nothing) Then
            Me.dtIMP_072.InitVars()
        End If
        Me.dtIMP_088 = CType(MyBase.Tables("IMP_088"), _IMP_088DataTable)
        If (Not (Me.dtIMP_088) Is Nothing) Then
            Me.dtIMP_088.InitVars()
        End If
        Me.dtIMP_280 = CType(MyBase.Tables("IMP_280"), _IMP_280DataTable)
        If (Not (Me.dtIMP_280) Is Nothing) Then
            Me.dtIMP_280.InitVars()
        End If
        ' These names must match the strings used in InitClass; a relation stored under any other
        ' name leaves its field Nothing without an error.
        Me.drlIMP_001IMP_044 = MyBase.Relations("IMP_001IMP_044")
        Me.drlIMP_001IMP_072 = MyBase.Relations("IMP_001IMP_072")
        Me.drlIMP_001IMP_088 = MyBase.Relations("IMP_001IMP_088")
        Me.drlIMP_072IMP_280 = MyBase.Relations("IMP_072IMP_280")
    End Sub

    ''' <summary>
    ''' Builds the default schema. All tables are added before any constraint, because each
    ''' ForeignKeyConstraint and DataRelation links columns of tables that must already belong to
    ''' this DataSet.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsTraIMP_Dichiarazione"
        ' With EnforceConstraints True, rows that break a foreign key or the uniqueness of a
        ' parent key are rejected as they are added or changed.
        Me.EnforceConstraints = True
        Me.dtIMP_001 = New _IMP_001DataTable
        MyBase.Tables.Add(dtIMP_001)
        Me.dtIMP_044 = New _IMP_044DataTable
        MyBase.Tables.Add(dtIMP_044)
        Me.dtIMP_072 = New _IMP_072DataTable
        MyBase.Tables.Add(dtIMP_072)
        Me.dtIMP_088 = New _IMP_088DataTable
        MyBase.Tables.Add(dtIMP_088)
        Me.dtIMP_280 = New _IMP_280DataTable
        MyBase.Tables.Add(dtIMP_280)
        Dim fkc As ForeignKeyConstraint
        ' IMP_001 to IMP_044 uses a composite key: parent (KeyDic, Sys_NumArc) matches child
        ' (ChiavePadre, Sys_NumArc), and both values must agree. For example, a child with
        ' ChiavePadre "A" and Sys_NumArc 2 does not attach to a parent with KeyDic "A" and
        ' Sys_NumArc 1. Adding the constraint also requires, and if needed creates, a unique
        ' constraint on the parent columns.
        fkc = New ForeignKeyConstraint("IMP_001IMP_044", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_044.ChiavePadreColumn, dtIMP_044.Sys_NumArcColumn})
        Me.dtIMP_044.Constraints.Add(fkc)
        ' With AcceptRejectRule.None, AcceptChanges or RejectChanges on a parent row is not passed
        ' on to its children. With Cascade, deleting a parent removes its child rows, and changing
        ' KeyDic or Sys_NumArc on a parent rewrites ChiavePadre or Sys_NumArc in its children.
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        ' The relation uses the same name and columns as the constraint just added, so adding it
        ' reuses that constraint rather than creating a second one. It also gives parent and child
        ' row navigation between the two tables.
        Me.drlIMP_001IMP_044 = New DataRelation("IMP_001IMP_044", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_044.ChiavePadreColumn, dtIMP_044.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drlIMP_001IMP_044)
        ' Same pattern for IMP_072, a second child of IMP_001 on the same key pair, with the same
        ' cascade and accept/reject rules.
        fkc = New ForeignKeyConstraint("IMP_001IMP_072", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_072.ChiavePadreColumn, dtIMP_072.Sys_NumArcColumn})
        Me.dtIMP_072.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIMP_001IMP_072 = New DataRelation("IMP_001IMP_072", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_072.ChiavePadreColumn, dtIMP_072.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drlIMP_001IMP_072)
        ' IMP_088 is the third direct child of IMP_001 and is built the same way.
        fkc = New ForeignKeyConstraint("IMP_001IMP_088", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_088.ChiavePadreColumn, dtIMP_088.Sys_NumArcColumn})
        Me.dtIMP_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIMP_001IMP_088 = New DataRelation("IMP_001IMP_088", New DataColumn() {dtIMP_001.KeyDicColumn, dtIMP_001.Sys_NumArcColumn}, New DataColumn() {dtIMP_088.ChiavePadreColumn, dtIMP_088.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drlIMP_001IMP_088)
        ' This is the only second-level link: IMP_280 hangs under IMP_072 on three columns,
        ' (ChiavePadre, ChiaveCustom, Sys_NumArc) to (ChiavePadreDic, ChiavePadreCustom,
        ' Sys_NumArc). Both levels cascade, so deleting an IMP_001 row with KeyDic "A" and
        ' Sys_NumArc 1 deletes its IMP_072 rows with ChiavePadre "A" and Sys_NumArc 1. Each of
        ' those then deletes the IMP_280 rows matching its own three values. A key update on
        ' IMP_001 travels the same two steps.
        fkc = New ForeignKeyConstraint("IMP_072IMP_280", New DataColumn() {dtIMP_072.ChiavePadreColumn, dtIMP_072.ChiaveCustomColumn, dtIMP_072.Sys_NumArcColumn}, New DataColumn() {dtIMP_280.ChiavePadreDicColumn, dtIMP_280.ChiavePadreCustomColumn, dtIMP_280.Sys_NumArcColumn})
        Me.dtIMP_280.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIMP_072IMP_280 = New DataRelation("IMP_072IMP_280", New DataColumn() {dtIMP_072.ChiavePadreColumn, dtIMP_072.ChiaveCustomColumn, dtIMP_072.Sys_NumArcColumn}, New DataColumn() {dtIMP_280.ChiavePadreDicColumn, dtIMP_280.ChiavePadreCustomColumn, dtIMP_280.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drlIMP_072IMP_280)
    End Sub

    ''' <summary>
    ''' Returning False here and below keeps the Tables and Relations collections out of property
    ''' serialization; the constructors rebuild them instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly; a derived type does not match, and Nothing comes back when no table matches. The
    ''' match is cast to DataTableBase, so a matching table outside that hierarchy makes the cast
    ''' throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' This property and the four below return the cached fields without a lookup, so they reflect
    ''' the last InitClass or InitVars. After a partial deserialization they can return Nothing.
    ''' </summary>
    Public ReadOnly Property _IMP_001() As _IMP_001DataTable
        Get
            Return Me.dtIMP_001
        End Get
    End Property

    Public ReadOnly Property _IMP_044() As _IMP_044DataTable
        Get
            Return Me.dtIMP_044
        End Get
    End Property

    Public ReadOnly Property _IMP_072() As _IMP_072DataTable
        Get
            Return Me.dtIMP_072
        End Get
    End Property

    Public ReadOnly Property _IMP_088() As _IMP_088DataTable
        Get
            Return Me.dtIMP_088
        End Get
    End Property

    Public ReadOnly Property _IMP_280() As _IMP_280DataTable
        Get
            Return Me.dtIMP_280
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema without rows into a new instance of this type. InitVars
    ''' then rebinds that instance's fields by name to the tables and relations its own collections
    ''' now hold.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsTraIMP_Dichiarazione = CType(MyBase.Clone, dsTraIMP_Dichiarazione)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Partial Public Class _IMP_001DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per IMP_001 column, filled by name in InitVars. A field stays Nothing for any
        ''' column the table lacks. The columns KeyDic and Sys_NumArc form the parent key of all
        ''' three IMP_001 relations.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcCodAnag As DataColumn
        Private dcTipoDich As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcReddIrap As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcTipoDichSemp770 As DataColumn
        Private dcCorrIntParz770 As DataColumn
        Private dcTipoDichIrap As DataColumn
        Private dcTipoDichCNM As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPrgTipoDichCNM As DataColumn
        Private dcFisDiv As DataColumn
        Private dcCodFis As DataColumn
        Private dcParIva As DataColumn
        Private dcTelefono As DataColumn
        Private dcFax As DataColumn
        Private dcNumRegImp As DataColumn
        Private dcAliIres As DataColumn
        Private dcAliIrap As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcCittad As DataColumn
        Private dcDatNas As DataColumn
        Private dcSesso As DataColumn
        Private dcCodComNas As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcSigla As DataColumn
        Private dcStaEst As DataColumn
        Private dcCodEst As DataColumn
        Private dcFisEst As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodComFis As DataColumn
        Private dcComFis As DataColumn
        Private dcProFis As DataColumn
        Private dcIndFis As DataColumn
        Private dcCapFis As DataColumn
        Private dcCodComFor As DataColumn
        Private dcComFor As DataColumn
        Private dcProFor As DataColumn
        Private dcIndFor As DataColumn
        Private dcCapFor As DataColumn
        Private dcRifConv As DataColumn
        Private dcCalcAliIres As DataColumn
        Private dcIRES_2_1 As DataColumn
        Private dcIRES_2_2 As DataColumn
        Private dcIRES_2_3 As DataColumn
        Private dcIRES_2_4 As DataColumn
        Private dcIRES_2_5 As DataColumn
        Private dcIRES_2_6 As DataColumn
        Private dcIRES_1_1 As DataColumn
        Private dcIRES_1_2 As DataColumn
        Private dcIRES_1_3 As DataColumn
        Private dcIRES_1_4 As DataColumn
        Private dcIRES_1_5 As DataColumn
        Private dcIRES_1_6 As DataColumn
        Private dcCalcAliIrap As DataColumn
        Private dcAli_2_1 As DataColumn
        Private dcAli_2_2 As DataColumn
        Private dcAli_2_3 As DataColumn
        Private dcAli_2_4 As DataColumn
        Private dcAli_2_5 As DataColumn
        Private dcAli_2_6 As DataColumn
        Private dcAli_1_1 As DataColumn
        Private dcAli_1_2 As DataColumn
        Private dcAli_1_3 As DataColumn
        Private dcAli_1_4 As DataColumn
        Private dcAli_1_5 As DataColumn
        Private dcAli_1_6 As DataColumn
        Private dcLiqFall As DataColumn
        Private dcCodif As DataColumn
        Private dcDesAt As DataColumn
        Private dcTassazione As DataColumn
        Private dcTrasparenza As DataColumn
        Private dcGeneraScCont As DataColumn
        Private dcTassCons As DataColumn
        Private dcTrust As DataColumn
        Private dcRegimeSIIQ As DataColumn
        Private dcFlagIAnnoFisc As DataColumn
        Private dcFlagIAnnoDed As DataColumn
        Private dcRicStorico As DataColumn
        Private dcCalcIres As DataColumn
        Private dcCalcIrap As DataColumn
        Private dcEMail As DataColumn
        Private dcNonInviareMail As DataColumn
        Private dcFiller01 As DataColumn
        Private dcAttCess As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodAtt As DataColumn
        Private dcDesAtt As DataColumn
        Private dcTipoCont As DataColumn
        Private dcImpCon As DataColumn
        Private dcStatoDiv As DataColumn
        Private dcStatoPF As DataColumn
        Private dcRegione As DataColumn
        Private dcCalcDispIrap As DataColumn
        Private dcCodSog As DataColumn
        Private dcDispIrap As DataColumn
        Private dcSituaz As DataColumn
        Private dcNatura As DataColumn
        Private dcCodRegOld As DataColumn
        Private dcRegioneOld As DataColumn
        Private dcImpConOld As DataColumn
        Private dcCodAttOld As DataColumn
        Private dcDesAttOld As DataColumn
        Private dcCalcDispIrapOld As DataColumn
        Private dcCodSogOld As DataColumn
        Private dcDispIrapOld As DataColumn
        Private dcEditCampiCol As DataColumn
        Private dcVariazioneCodFis As DataColumn
        Private dcStatoDivPost As DataColumn
        Private dcSocInCorso As DataColumn
        Private dcMaggiorazioneIres As DataColumn
        Private dcMaggiIresAnnoPrec As DataColumn
        Private dcCollImmobiliDis As DataColumn
        Private dcMailInviataRiep As DataColumn
        Private dcNonResidente As DataColumn
        Private dcStabOrg As DataColumn
        Private dcImpresaSociale As DataColumn
        Private dcCodCafCassFisc As DataColumn
        Private dcAddIRES As DataColumn
        Private dcContMagg As DataColumn
        Private dcAddIRESNew As DataColumn
        Private dcNoContPrimaNota As DataColumn
        ''' <summary>
        ''' Sys_NumArc takes part in every foreign key of the DataSet, so rows in all five tables
        ''' are matched on it as well as on their key columns.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcCodifOld As DataColumn
        Private dcDesAtOld As DataColumn

        ''' <summary>
        ''' Constructor for a fresh table: the base receives the table name "IMP_001", InitClass
        ''' runs, and only then are the base properties for database, year, schema, update order and
        ''' program namespace set to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IMP_001")
            Call Me.InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. Only the source table's name is taken and InitClass is
        ''' not called, so the table has no columns until Merge adds them and InitVars binds them.
        ''' The base properties get the same fixed values as in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each column field to the column of the same name. It must run again whenever the
        ''' columns are added or replaced, as the DataSet's InitVars does after Merge and Clone. Any
        ''' name absent from Columns leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcSubIns = MyBase.Columns("SubIns")
            Me.dcCodAnag = MyBase.Columns("CodAnag")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            Me.dcReddIrap = MyBase.Columns("ReddIrap")
            Me.dcPrgTipoDichIrap = MyBase.Columns("PrgTipoDichIrap")
            Me.dcTipoDichSemp770 = MyBase.Columns("TipoDichSemp770")
            Me.dcCorrIntParz770 = MyBase.Columns("CorrIntParz770")
            Me.dcTipoDichIrap = MyBase.Columns("TipoDichIrap")
            Me.dcTipoDichCNM = MyBase.Columns("TipoDichCNM")
            Me.dcIniPer = MyBase.Columns("IniPer")
            Me.dcFinPer = MyBase.Columns("FinPer")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcPrgTipoDichCNM = MyBase.Columns("PrgTipoDichCNM")
            Me.dcFisDiv = MyBase.Columns("FisDiv")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcFax = MyBase.Columns("Fax")
            Me.dcNumRegImp = MyBase.Columns("NumRegImp")
            Me.dcAliIres = MyBase.Columns("AliIres")
            Me.dcAliIrap = MyBase.Columns("AliIrap")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcCittad = MyBase.Columns("Cittad")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcCodComNas = MyBase.Columns("CodComNas")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcSigla = MyBase.Columns("Sigla")
            Me.dcStaEst = MyBase.Columns("StaEst")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcRagSoc = MyBase.Columns("RagSoc")
            Me.dcCodComFis = MyBase.Columns("CodComFis")
            Me.dcComFis = MyBase.Columns("ComFis")
            Me.dcProFis = MyBase.Columns("ProFis")
            Me.dcIndFis = MyBase.Columns("IndFis")
            Me.dcCapFis = MyBase.Columns("CapFis")
            Me.dcCodComFor = MyBase.Columns("CodComFor")
            Me.dcComFor = MyBase.Columns("ComFor")
            Me.dcProFor = MyBase.Columns("ProFor")
            Me.dcIndFor = MyBase.Columns("IndFor")
            Me.dcCapFor = MyBase.Columns("CapFor")
            Me.dcRifConv = MyBase.Columns("RifConv")
            Me.dcCalcAliIres = MyBase.Columns("CalcAliIres")
            Me.dcIRES_2_1 = MyBase.Columns("IRES_2_1")
            Me.dcIRES_2_2 = MyBase.Columns("IRES_2_2")
            Me.dcIRES_2_3 = MyBase.Columns("IRES_2_3")
            Me.dcIRES_2_4 = MyBase.Columns("IRES_2_4")
            Me.dcIRES_2_5 = MyBase.Columns("IRES_2_5")
            Me.dcIRES_2_6 = MyBase.Columns("IRES_2_6")
            Me.dcIRES_1_1 = MyBase.Columns("IRES_1_1")
            Me.dcIRES_1_2 = MyBase.Columns("IRES_1_2")
            Me.dcIRES_1_3 = MyBase.Columns("IRES_1_3")
            Me.dcIRES_1_4 = MyBase.Columns("IRES_1_4")
            Me.dcIRES_1_5 = MyBase.Columns("IRES_1_5")
            Me.dcIRES_1_6 = MyBase.Columns("IRES_1_6")
            Me.dcCalcAliIrap = MyBase.Columns("CalcAliIrap")
            Me.dcAli_2_1 = MyBase.Columns("Ali_2_1")
            Me.dcAli_2_2 = MyBase.Columns("Ali_2_2")
            Me.dcAli_2_3 = MyBase.Columns("Ali_2_3")
            Me.dcAli_2_4 = MyBase.Columns("Ali_2_4")
            Me.dcAli_2_5 = MyBase.Columns("Ali_2_5")
            Me.dcAli_2_6 = MyBase.Columns("Ali_2_6")
            Me.dcAli_1_1 = MyBase.Columns("Ali_1_1")
            Me.dcAli_1_2 = MyBase.Columns("Ali_1_2")
            Me.dcAli_1_3 = MyBase.Columns("Ali_1_3")
            Me.dcAli_1_4 = MyBase.Columns("Ali_1_4")
            Me.dcAli_1_5 = MyBase.Columns("Ali_1_5")
            Me.dcAli_1_6 = MyBase.Columns("Ali_1_6")
            Me.dcLiqFall = MyBase.Columns("LiqFall")
            Me.dcCodif = MyBase.Columns("Codif")
            Me.dcDesAt = MyBase.Columns("DesAt")
            Me.dcTassazione = MyBase.Columns("Tassazione")
            Me.dcTrasparenza = MyBase.Columns("Trasparenza")
            Me.dcGeneraScCont = MyBase.Columns("GeneraScCont")
            Me.dcTassCons = MyBase.Columns("TassCons")
            Me.dcTrust = MyBase.Columns("Trust")
            Me.dcRegimeSIIQ = MyBase.Columns("RegimeSIIQ")
            Me.dcFlagIAnnoFisc = MyBase.Columns("FlagIAnnoFisc")
            Me.dcFlagIAnnoDed = MyBase.Columns("FlagIAnnoDed")
            Me.dcRicStorico = MyBase.Columns("RicStorico")
            Me.dcCalcIres = MyBase.Columns("CalcIres")
            Me.dcCalcIrap = MyBase.Columns("CalcIrap")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcNonInviareMail = MyBase.Columns("NonInviareMail")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcAttCess = MyBase.Columns("AttCess")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcDesAtt = MyBase.Columns("DesAtt")
            Me.dcTipoCont = MyBase.Columns("TipoCont")
            Me.dcImpCon = MyBase.Columns("ImpCon")
            Me.dcStatoDiv = MyBase.Columns("StatoDiv")
            Me.dcStatoPF = MyBase.Columns("StatoPF")
            Me.dcRegione = MyBase.Columns("Regione")
            Me.dcCalcDispIrap = MyBase.Columns("CalcDispIrap")
            Me.dcCodSog = MyBase.Columns("CodSog")
            Me.dcDispIrap = MyBase.Columns("DispIrap")
            Me.dcSituaz = MyBase.Columns("Situaz")
            Me.dcNatura = MyBase.Columns("Natura")
            Me.dcCodRegOld = MyBase.Columns("CodRegOld")
            Me.dcRegioneOld = MyBase.Columns("RegioneOld")
            Me.dcImpConOld = MyBase.Columns("ImpConOld")
            Me.dcCodAttOld = MyBase.Columns("CodAttOld")
            Me.dcDesAttOld = MyBase.Columns("DesAttOld")
            Me.dcCalcDispIrapOld = MyBase.Columns("CalcDispIrapOld")
            Me.dcCodSogOld = MyBase.Columns("CodSogOld")
            Me.dcDispIrapOld = MyBase.Columns("DispIrapOld")
            Me.dcEditCampiCol = MyBase.Columns("EditCampiCol")
            Me.dcVariazioneCodFis = MyBase.Columns("VariazioneCodFis")
            Me.dcStatoDivPost = MyBase.Columns("StatoDivPost")
            Me.dcSocInCorso = MyBase.Columns("SocInCorso")
            Me.dcMaggiorazioneIres = MyBase.Columns("MaggiorazioneIres")
            Me.dcMaggiIresAnnoPrec = MyBase.Columns("MaggiIresAnnoPrec")
            Me.dcCollImmobiliDis = MyBase.Columns("CollImmobiliDis")
            Me.dcMailInviataRiep = MyBase.Columns("MailInviataRiep")
            Me.dcNonResidente = MyBase.Columns("NonResidente")
            Me.dcStabOrg = MyBase.Columns("StabOrg")
            Me.dcImpresaSociale = MyBase.Columns("ImpresaSociale")
            Me.dcCodCafCassFisc = MyBase.Columns("CodCafCassFisc")
            Me.dcAddIRES = MyBase.Columns("AddIRES")
            Me.dcContMagg = MyBase.Columns("ContMagg")
            Me.dcAddIRESNew = MyBase.Columns("AddIRESNew")
            Me.dcNoContPrimaNota = MyBase.Columns("NoContPrimaNota")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcCodifOld = MyBase.Columns("CodifOld")
            Me.dcDesAtOld = MyBase.Columns("DesAtOld")
        End Sub

    End Class

End Class

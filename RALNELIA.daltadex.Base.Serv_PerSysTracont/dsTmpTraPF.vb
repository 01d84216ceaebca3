' Holds twelve typed tables in one DataSet, each reached through a read-only property backed by a
' private field, with the first table's column handles declared further down. A new instance
' builds every table itself. A deserialized instance rebuilds its tables from the schema string
' stored under "XmlSchema", merges in that schema's columns, and then reloads the serialized
' content. The fields are plain references into the Tables collection, so InitVars must run
' whenever that collection is rebuilt, as after deserialization and Clone, so that the properties
' return the tables found there by name. GetTabellaByType offers lookup by exact table type, and
' the RetExtProp properties return fixed key strings.
Option Strict Off
Option Explicit On

<Global.System.Serializable(), Global.System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed handles to the tables in Tables. InitClass sets them on normal construction and
    ''' InitVars refreshes them; a field stays Nothing when a deserialized schema lacks that table.
    ''' </summary>
    Private dtX801Anagra As X801AnagraDataTable
    Private dtX802RE As X802REDataTable
    Private dtX803RG As X803RGDataTable
    Private dtX804RF As X804RFDataTable
    Private dtX807AC1 As X807AC1DataTable
    Private dtX808AC2 As X808AC2DataTable
    Private dtX810EC As X810ECDataTable
    Private dtX813Acc As X813AccDataTable
    Private dtX814RD As X814RDDataTable
    Private dtX815LM As X815LMDataTable
    Private dtX817RX As X817RXDataTable
    Private dtX818RS As X818RSDataTable

    ''' <summary>
    ''' Builds a fresh set whose twelve tables are all created and added by InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor. When the stream carries a schema, only the tables that schema
    ''' names are rebuilt; otherwise it falls back to the full InitClass layout. On either path
    ''' GetSerializationData then loads the serialized content into the tables already in place, so
    ''' the tables must exist before that call.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        MyBase.New()

        ' The schema arrives as a plain string; a Nothing value sends control to InitClass below
        ' instead of the schema path.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then

            ' The schema is loaded into a throwaway DataSet first, so that its table names can be
            ' checked one by one before anything is added to this instance.
            Dim ds As DataSet = New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Each known table name is tested separately. A table absent from the schema is simply
            ' not added, and a schema table whose name is not in this list is not wrapped in a
            ' typed class here but still arrives as a plain DataTable through the Merge below.
            If Not (ds.Tables("X801Anagra") Is Nothing) Then
                ' The typed table takes only the schema table's name, so it starts without the
                ' schema's columns; those arrive through the Merge further down.
                Tables.Add(New X801AnagraDataTable(ds.Tables("X801Anagra")))
            End If

            If Not (ds.Tables("X802RE") Is Nothing) Then
                Tables.Add(New X802REDataTable(ds.Tables("X802RE")))
            End If

            If Not (ds.Tables("X803RG") Is Nothing) Then
                Tables.Add(New X803RGDataTable(ds.Tables("X803RG")))
            End If

            If Not (ds.Tables("X804RF") Is Nothing) Then
                Tables.Add(New X804RFDataTable(ds.Tables("X804RF")))
            End If

            If Not (ds.Tables("X807AC1") Is Nothing) Then
                Tables.Add(New X807AC1DataTable(ds.Tables("X807AC1")))
            End If

            If Not (ds.Tables("X808AC2") Is Nothing) Then
                Tables.Add(New X808AC2DataTable(ds.Tables("X808AC2")))
            End If

            If Not (ds.Tables("X810EC") Is Nothing) Then
                Tables.Add(New X810ECDataTable(ds.Tables("X810EC")))
            End If

            If Not (ds.Tables("X813Acc") Is Nothing) Then
                Tables.Add(New X813AccDataTable(ds.Tables("X813Acc")))
            End If

            If Not (ds.Tables("X814RD") Is Nothing) Then
                Tables.Add(New X814RDDataTable(ds.Tables("X814RD")))
            End If

            If Not (ds.Tables("X815LM") Is Nothing) Then
                Tables.Add(New X815LMDataTable(ds.Tables("X815LM")))
            End If

            If Not (ds.Tables("X817RX") Is Nothing) Then
                Tables.Add(New X817RXDataTable(ds.Tables("X817RX")))
            End If

            If Not (ds.Tables("X818RS") Is Nothing) Then
                Tables.Add(New X818RSDataTable(ds.Tables("X818RS")))
            End If

            ' The name and the constraint setting are taken from the schema, so the rebuilt set
            ' matches the serialized one rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies into this set the schema's columns and
            ' any tables not added above. ds was filled from a schema only, so there are no rows
            ' whose changes would need preserving.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge, so the typed tables already hold their columns when their column
            ' fields are bound.
            InitVars()

        Else

            ' With no schema in the stream, the default twelve-table layout is built instead.
            InitClass()

        End If


        ' Runs on both paths after the tables exist, so the serialized content has tables to land
        ' in.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds each table field to the table of the same name in Tables, then has that table bind
    ''' its own column fields. Tables(name) gives Nothing for an absent name, so the CType gives
    ''' Nothing and the guard skips the table's InitVars instead of failing. A table under one of
    ''' these names that is not the matching typed class makes the cast throw. The guard reads the
    ''' property, which returns the field just assigned.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dtX801Anagra = CType(Me.Tables("X801Anagra"), X801AnagraDataTable)
        If Not Me.X801Anagra Is Nothing Then Me.X801Anagra.InitVars()

        Me.dtX802RE = CType(Me.Tables("X802RE"), X802REDataTable)
        If Not Me.X802RE Is Nothing Then Me.X802RE.InitVars()

        Me.dtX803RG = CType(Me.Tables("X803RG"), X803RGDataTable)
        If Not Me.X803RG Is Nothing Then Me.X803RG.InitVars()

        Me.dtX804RF = CType(Me.Tables("X804RF"), X804RFDataTable)
        If Not Me.X804RF Is Nothing Then Me.X804RF.InitVars()

        Me.dtX807AC1 = CType(Me.Tables("X807AC1"), X807AC1DataTable)
        If Not Me.X807AC1 Is Nothing Then Me.X807AC1.InitVars()

        Me.dtX808AC2 = CType(Me.Tables("X808AC2"), X808AC2DataTable)
        If Not Me.X808AC2 Is Nothing Then Me.X808AC2.InitVars()

        Me.dtX810EC = CType(Me.Tables("X810EC"), X810ECDataTable)
        If Not Me.X810EC Is Nothing Then Me.X810EC.InitVars()

        Me.dtX813Acc = CType(Me.Tables("X813Acc"), X813AccDataTable)
        If Not Me.X813Acc Is Nothing Then Me.X813Acc.InitVars()

        Me.dtX814RD = CType(Me.Tables("X814RD"), X814RDDataTable)
        If Not Me.X814RD Is Nothing Then Me.X814RD.InitVars()

        Me.dtX815LM = CType(Me.Tables("X815LM"), X815LMDataTable)
        If Not Me.X815LM Is Nothing Then Me.X815LM.InitVars()

        Me.dtX817RX = CType(Me.Tables("X817RX"), X817RXDataTable)
        If Not Me.X817RX Is Nothing Then Me.X817RX.InitVars()

        Me.dtX818RS = CType(Me.Tables("X818RS"), X818RSDataTable)
        If Not Me.X818RS Is Nothing Then Me.X818RS.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the default layout by setting the set's name and constraint checking, then creating
    ''' each typed table and adding it. Each field and the Tables collection therefore hold the same
    ''' object from the start.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "dsTmpTraPF"
        ' With constraints enforced, rows added to these tables are checked against their keys and
        ' constraints as they are added.
        EnforceConstraints = True  'in generale è a true

        'Init (New) Tabelle
        dtX801Anagra = New X801AnagraDataTable()
        Tables.Add(dtX801Anagra)

        dtX802RE = New X802REDataTable()
        Tables.Add(dtX802RE)

        dtX803RG = New X803RGDataTable()
        Tables.Add(dtX803RG)

        dtX804RF = New X804RFDataTable()
        Tables.Add(dtX804RF)

        dtX807AC1 = New X807AC1DataTable()
        Tables.Add(dtX807AC1)

        dtX808AC2 = New X808AC2DataTable()
        Tables.Add(dtX808AC2)

        dtX810EC = New X810ECDataTable()
        Tables.Add(dtX810EC)

        dtX813Acc = New X813AccDataTable()
        Tables.Add(dtX813Acc)

        dtX814RD = New X814RDDataTable()
        Tables.Add(dtX814RD)

        dtX815LM = New X815LMDataTable()
        Tables.Add(dtX815LM)

        dtX817RX = New X817RXDataTable()
        Tables.Add(dtX817RX)

        dtX818RS = New X818RSDataTable()
        Tables.Add(dtX818RS)

    End Sub

    ''' <summary>
    ''' Returning False tells DataSet not to persist the Tables collection as a property of its own,
    ''' since each constructor rebuilds it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this class creates no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype.
    ''' Object.Equals compares the Type objects, so a subclass or base type of objtype never
    ''' matches. It returns Nothing when no table matches or objtype is Nothing. For example,
    ''' passing GetType(X802REDataTable) returns the same object as the X802RE property, provided
    ''' that table is present. With Option Strict Off, the DataTable found is converted to
    ''' DataTableBase on return.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables, so it is current only after
    ''' InitClass or InitVars has run. It is Nothing when the table was not in a deserialized
    ''' schema; the eleven properties below behave the same way.
    ''' </summary>
    Public ReadOnly Property X801Anagra() As X801AnagraDataTable
        Get
            Return Me.dtX801Anagra
        End Get
    End Property

    Public ReadOnly Property X802RE() As X802REDataTable
        Get
            Return Me.dtX802RE
        End Get
    End Property

    Public ReadOnly Property X803RG() As X803RGDataTable
        Get
            Return Me.dtX803RG
        End Get
    End Property

    Public ReadOnly Property X804RF() As X804RFDataTable
        Get
            Return Me.dtX804RF
        End Get
    End Property

    Public ReadOnly Property X807AC1() As X807AC1DataTable
        Get
            Return Me.dtX807AC1
        End Get
    End Property

    Public ReadOnly Property X808AC2() As X808AC2DataTable
        Get
            Return Me.dtX808AC2
        End Get
    End Property

    Public ReadOnly Property X810EC() As X810ECDataTable
        Get
            Return Me.dtX810EC
        End Get
    End Property

    Public ReadOnly Property X813Acc() As X813AccDataTable
        Get
            Return Me.dtX813Acc
        End Get
    End Property

    Public ReadOnly Property X814RD() As X814RDDataTable
        Get
            Return Me.dtX814RD
        End Get
    End Property

    Public ReadOnly Property X815LM() As X815LMDataTable
        Get
            Return Me.dtX815LM
        End Get
    End Property

    Public ReadOnly Property X817RX() As X817RXDataTable
        Get
            Return Me.dtX817RX
        End Get
    End Property

    Public ReadOnly Property X818RS() As X818RSDataTable
        Get
            Return Me.dtX818RS
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure into a new instance of this runtime type, which is why the
    ''' CType to dsTmpTraPF holds. InitVars then re-reads the tables by name from the clone's own
    ''' Tables, so the clone's typed properties return the clone's tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As dsTmpTraPF = CType(MyBase.Clone, dsTmpTraPF)

        cln.InitVars()

        Return cln

    End Function

    ''' <summary>
    ''' Each of these five properties returns a fixed key string, so callers can take the names from
    ''' one place instead of repeating the literals; nothing in this class reads them.
    ''' </summary>
    Public ReadOnly Property RetExtPropTipoCampoOrg() As String
        Get
            Return "ExtTipoCampoOrg"
        End Get
    End Property
    Public ReadOnly Property RetExtPropLenCampoOrg() As String
        Get
            Return "ExtLenCampoOrg"
        End Get
    End Property
    Public ReadOnly Property RetExtPropLenDec() As String
        Get
            Return "ExtLenDec"
        End Get
    End Property
    Public ReadOnly Property RetExtPropTipoValidita() As String
        Get
            Return "ExtTipoValidita"
        End Get
    End Property

    Public ReadOnly Property RetExtPropDescrizioneOrg() As String
        Get
            Return "ExtDescrizioneOrg"
        End Get
    End Property

#Region "Datatables"

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X801AnagraDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column handles for this table, filled by InitVars from Columns by name. A handle whose
        ''' column is absent from the table stays Nothing.
        ''' </summary>
        Private dcX801_DB7402023TCO As DataColumn
        Private dcX801_FLAG As DataColumn
        Private dcX801_Chiave As DataColumn
        Private dcX801_CodFis As DataColumn
        Private dcX801_SubIns As DataColumn
        Private dcX801_ImpDal As DataColumn
        Private dcX801_ImpAl As DataColumn
        Private dcX801_Simulazione As DataColumn
        Private dcX801_TipoDich As DataColumn
        Private dcX801_CodAnaEvol As DataColumn
        Private dcX801_Cognome As DataColumn
        Private dcX801_Nome As DataColumn
        Private dcX801_Sesso As DataColumn
        Private dcX801_DatNas As DataColumn
        Private dcX801_CodCom As DataColumn
        Private dcX801_ComNas As DataColumn
        Private dcX801_ProNas As DataColumn
        Private dcX801_ParIva As DataColumn
        Private dcX801_EveNat As DataColumn
        Private dcX801_DatVarRes As DataColumn
        Private dcX801_CodComRes As DataColumn
        Private dcX801_ComRes As DataColumn
        Private dcX801_ProRes As DataColumn
        Private dcX801_CapRes As DataColumn
        Private dcX801_IndRes As DataColumn
        Private dcX801_FrazRes As DataColumn
        Private dcX801_DomicilioNoRes As DataColumn
        Private dcX801_VediIstruz As DataColumn
        Private dcX801_VarCiv As DataColumn
        Private dcX801_StaCiv As DataColumn
        Private dcX801_DatVarCiv As DataColumn
        Private dcX801_AccEred As DataColumn
        Private dcX801_LiqVol As DataColumn
        Private dcX801_SatoLiq As DataColumn
        Private dcX801_Filler01 As DataColumn
        Private dcX801_Filler02 As DataColumn
        Private dcX801_Filler03 As DataColumn
        Private dcX801_Filler04 As DataColumn
        Private dcX801_Filler05 As DataColumn
        Private dcX801_Filler06 As DataColumn
        Private dcX801_Filler07 As DataColumn
        Private dcX801_Filler08 As DataColumn
        Private dcX801_VarTel As DataColumn
        Private dcX801_Filler09 As DataColumn
        Private dcX801_Filler10 As DataColumn
        Private dcX801_NumTelCel As DataColumn
        Private dcX801_EMail As DataColumn
        Private dcX801_BarVarFisc As DataColumn
        Private dcX801_CodComFis As DataColumn
        Private dcX801_ComFis As DataColumn
        Private dcX801_ProFis As DataColumn
        Private dcX801_CodReg As DataColumn
        Private dcX801_FusioneComuniOld As DataColumn
        Private dcX801_BarVarFisc2 As DataColumn
        Private dcX801_CodComFis2 As DataColumn
        Private dcX801_ComFis2 As DataColumn
        Private dcX801_ProFis2 As DataColumn
        Private dcX801_FusioneComuni As DataColumn
        Private dcX801_FisEst As DataColumn
        Private dcX801_StaEst As DataColumn
        Private dcX801_CodEst As DataColumn
        Private dcX801_StatoFed As DataColumn
        Private dcX801_ComEst As DataColumn
        Private dcX801_IndEst As DataColumn
        Private dcX801_BarCas1 As DataColumn
        Private dcX801_BarCas2 As DataColumn
        Private dcX801_NonResSchumi As DataColumn
        Private dcX801_VarStuPar As DataColumn
        Private dcX801_ImprGiovMob As DataColumn
        Private dcX801_RegimeForfettario As DataColumn
        Private dcX801_TipoApp As DataColumn
        Private dcX801_CessAtt As DataColumn
        Private dcX801_CodEstContr As DataColumn
        Private dcX801_IntErroriCont As DataColumn
        Private dcX801_Filler11 As DataColumn
        Private dcX801_Telefono As DataColumn

        ''' <summary>
        ''' Builds the table under the name "X801Anagra", the same name that dsTmpTraPF looks up in
        ''' InitVars and in its deserializing constructor, so renaming one without the others breaks
        ''' the binding. InitClass runs before the two base properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X801Anagra")

            InitClass()

            ' Both constructors give NomeDatabase and OrdineAggiornamento the same values, so a
            ' table made fresh and one rebuilt from a schema agree on them.
            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub
        ''' <summary>
        ''' Takes only the TableName of the given table. No columns, rows or properties are copied
        ''' and InitClass is not called, so the new table has no columns until dsTmpTraPF merges the
        ''' schema into it. Passing Nothing fails on the TableName access.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' Looks up each column by name and stores it in its field. A name missing from Columns
        ''' gives Nothing rather than an error, so a schema lacking a column leaves that field
        ''' Nothing without warning. It must run again whenever the table's columns are replaced, as
        ''' dsTmpTraPF.InitVars does after a merge or clone.
        ''' </summary>
        Friend Sub InitVars()

            dcX801_DB7402023TCO = MyBase.Columns("X801_DB7402023TCO")
            dcX801_FLAG = MyBase.Columns("X801_FLAG")
            dcX801_Chiave = MyBase.Columns("X801_Chiave")
            dcX801_CodFis = MyBase.Columns("X801_CodFis")
            dcX801_SubIns = MyBase.Columns("X801_SubIns")
            dcX801_ImpDal = MyBase.Columns("X801_ImpDal")
            dcX801_ImpAl = MyBase.Columns("X801_ImpAl")
            dcX801_Simulazione = MyBase.Columns("X801_Simulazione")
            dcX801_TipoDich = MyBase.Columns("X801_TipoDich")
            dcX801_CodAnaEvol = MyBase.Columns("X801_CodAnaEvol")
            dcX801_Cognome = MyBase.Columns("X801_Cognome")
            dcX801_Nome = MyBase.Columns("X801_Nome")
            dcX801_Sesso = MyBase.Columns("X801_Sesso")
            dcX801_DatNas = MyBase.Columns("X801_DatNas")
            dcX801_CodCom = MyBase.Columns("X801_CodCom")
            dcX801_ComNas = MyBase.Columns("X801_ComNas")
            dcX801_ProNas = MyBase.Columns("X801_ProNas")
            dcX801_ParIva = MyBase.Columns("X801_ParIva")
            dcX801_EveNat = MyBase.Columns("X801_EveNat")
            dcX801_DatVarRes = MyBase.Columns("X801_DatVarRes")
            dcX801_CodComRes = MyBase.Columns("X801_CodComRes")
            dcX801_ComRes = MyBase.Columns("X801_ComRes")
            dcX801_ProRes = MyBase.Columns("X801_ProRes")
            dcX801_CapRes = MyBase.Columns("X801_CapRes")
            dcX801_IndRes = MyBase.Columns("X801_IndRes")
            dcX801_FrazRes = MyBase.Columns("X801_FrazRes")
            dcX801_DomicilioNoRes = MyBase.Columns("X801_DomicilioNoRes")
            dcX801_VediIstruz = MyBase.Columns("X801_VediIstruz")
            dcX801_VarCiv = MyBase.Columns("X801_VarCiv")
            dcX801_StaCiv = MyBase.Columns("X801_StaCiv")
            dcX801_DatVarCiv = MyBase.Columns("X801_DatVarCiv")
            dcX801_AccEred = MyBase.Columns("X801_AccEred")
            dcX801_LiqVol = MyBase.Columns("X801_LiqVol")
            dcX801_SatoLiq = MyBase.Columns("X801_SatoLiq")
            dcX801_Filler01 = MyBase.Columns("X801_Filler01")
            dcX801_Filler02 = MyBase.Columns("X801_Filler02")
            dcX801_Filler03 = MyBase.Columns("X801_Filler03")
            dcX801_Filler04 = MyBase.Columns("X801_Filler04")
            dcX801_Filler05 = MyBase.Columns("X801_Filler05")
            dcX801_Filler06 = MyBase.Columns("X801_Filler06")
            dcX801_Filler07 = MyBase.Columns("X801_Filler07")
            dcX801_Filler08 = MyBase.Columns("X801_Filler08")
            dcX801_VarTel = MyBase.Columns("X801_VarTel")
            dcX801_Filler09 = MyBase.Columns("X801_Filler09")
            dcX801_Filler10 = MyBase.Columns("X801_Filler10")
            dcX801_NumTelCel = MyBase.Columns("X801_NumTelCel")
            dcX801_EMail = MyBase.Columns("X801_EMail")
            dcX801_BarVarFisc = MyBase.Columns("X801_BarVarFisc")
            dcX801_CodComFis = MyBase.Columns("X801_CodComFis")
            dcX801_ComFis = MyBase.Columns("X801_ComFis")
            dcX801_ProFis = MyBase.Columns("X801_ProFis")
            dcX801_CodReg = MyBase.Columns("X801_CodReg")
            dcX801_FusioneComuniOld = MyBase.Columns("X801_FusioneComuniOld")
            dcX801_BarVarFisc2 = MyBase.Columns("X801_BarVarFisc2")
            dcX801_CodComFis2 = MyBase.Columns("X801_CodComFis2")
            dcX801_ComFis2 = MyBase.Columns("X801_ComFis2")
            dcX801_ProFis2 = MyBase.Columns("X801_ProFis2")
            dcX801_FusioneComuni = MyBase.Columns("X801_FusioneComuni")
            dcX801_FisEst = MyBase.Columns("X801_FisEst")
            dcX801_StaEst = MyBase.Columns("X801_StaEst")
            dcX801_CodEst = MyBase.Columns("X801_CodEst")
            dcX801_StatoFed = MyBase.Columns("X801_StatoFed")
            dcX801_ComEst = MyBase.Columns("X801_ComEst")
            dcX801_IndEst = MyBase.Columns("X801_IndEst")
            dcX801_BarCas1 = MyBase.Columns("X801_BarCas1")
            dcX801_BarCas2 = MyBase.Columns("X801_BarCas2")
            dcX801_NonResSchumi = MyBase.Columns("X801_NonResSchumi")
            dcX801_VarStuPar = MyBase.Columns("X801_VarStuPar")
            dcX801_ImprGiovMob = MyBase.Columns("X801_ImprGiovMob")
            dcX801_RegimeForfettario = MyBase.Columns("X801_RegimeForfettario")
            dcX801_TipoApp = MyBase.Columns("X801_TipoApp")
            dcX801_CessAtt = MyBase.Columns("X801_CessAtt")
            dcX801_CodEstContr = MyBase.Columns("X801_CodEstContr")
            dcX801_IntErroriCont = MyBase.Columns("X801_IntErroriCont")
            dcX801_Filler11 = MyBase.Columns("X801_Filler11")
            dcX801_Telefono = MyBase.Columns("X801_Telefono")
        End Sub

    End Class

#End Region

End Class

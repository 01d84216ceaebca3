Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO

<Serializable(), DebuggerStepThrough()> Public Class ds740_648
    Inherits DataSetBase

    Private dt740_648 As _740_648DataTable

    '--contructor
    Public Sub New()
        InitClass()
    End Sub

    '--schema (serialization)
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            'Create a DataSet with the same schema of the original DataSet 
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            'Add this schema to the current DataSet
            If ds.Tables("740_648") IsNot Nothing Then Me.Tables.Add(New _740_648DataTable(ds.Tables("740_648")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            InitVars()
        Else
            InitClass()
        End If

        Me.GetSerializationData(info, context)
    End Sub

    '--InitVars
    Friend Sub InitVars()
        dt740_648 = CType(Me.Tables("740_648"), _740_648DataTable)
        If dt740_648 IsNot Nothing Then dt740_648.InitVars()
    End Sub

    '--InizializzaClasse
    Private Sub InitClass()
        Me.DataSetName = "ds740_648"
        Me.EnforceConstraints = True

        dt740_648 = New _740_648DataTable
        Me.Tables.Add(dt740_648)
    End Sub

    '--res table
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '--res table
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As Type) As DataTableBase

        For Each objdati As DataTable In Tables
            If objdati.GetType.Equals(objtype) Then Return objdati
        Next

        Return Nothing

    End Function

    '--tables


    Public ReadOnly Property _740_648() As _740_648DataTable
        Get
            Return dt740_648
        End Get
    End Property



    '--clones dataset.
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_648 = CType(MyBase.Clone(), ds740_648)
        cln.InitVars()
        Return cln
    End Function


    '############################################################################

    '--Tabella 
    <DebuggerStepThrough()> Public Class _740_648DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcRedd As DataColumn
        Private dcFondi As DataColumn
        Private dcCredEstero As DataColumn
        Private dcRit As DataColumn
        Private dcEccImp As DataColumn
        Private dcAltriCred As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpEst As DataColumn
        Private dcTrustEstero As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        '--contruttore
        Friend Sub New()
            MyBase.New("740_648")
            InitClass()

            '--contruttore tabelle database
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '--contruttore tabelle database
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        '--inizializzazioni interne
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcRedd = MyBase.Columns("Redd")
            dcFondi = MyBase.Columns("Fondi")
            dcCredEstero = MyBase.Columns("CredEstero")
            dcRit = MyBase.Columns("Rit")
            dcEccImp = MyBase.Columns("EccImp")
            dcAltriCred = MyBase.Columns("AltriCred")
            dcAccVers = MyBase.Columns("AccVers")
            dcImpEst = MyBase.Columns("ImpEst")
            dcTrustEstero = MyBase.Columns("TrustEstero")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        '--crea oggetto tabella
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
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)
            dcRedd = New DataColumn("Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedd)
            dcFondi = New DataColumn("Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFondi)
            dcCredEstero = New DataColumn("CredEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredEstero)
            dcRit = New DataColumn("Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRit)
            dcEccImp = New DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImp)
            dcAltriCred = New DataColumn("AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriCred)
            dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAccVers)
            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpEst)
            dcTrustEstero = New DataColumn("TrustEstero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrustEstero.MaxLength = 1
            Columns.Add(dcTrustEstero)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            Constraints.Add(New UniqueConstraint("Uqc740_648", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub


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

        Public ReadOnly Property ReddColumn() As DataColumn
            Get
                Return dcRedd
            End Get
        End Property

        Public ReadOnly Property FondiColumn() As DataColumn
            Get
                Return dcFondi
            End Get
        End Property

        Public ReadOnly Property CredEsteroColumn() As DataColumn
            Get
                Return dcCredEstero
            End Get
        End Property

        Public ReadOnly Property RitColumn() As DataColumn
            Get
                Return dcRit
            End Get
        End Property

        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                Return dcEccImp
            End Get
        End Property

        Public ReadOnly Property AltriCredColumn() As DataColumn
            Get
                Return dcAltriCred
            End Get
        End Property

        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                Return dcAccVers
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property TrustEsteroColumn() As DataColumn
            Get
                Return dcTrustEstero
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


        '--contatore record
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        '--restituisce indice record
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_648Row
            Get
                Return CType(Rows(index), _740_648Row)
            End Get
        End Property

        '--clona tabella
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_648DataTable = CType(MyBase.Clone(), _740_648DataTable)
            cln.InitVars()
            Return cln
        End Function

        '--crea una nuova riga della tabella
        Public Function New_740_648Row() As _740_648Row
            Return CType(NewRow(), _740_648Row)
        End Function

        '--rimuove record tabella
        Public Sub Remove_740_648Row(ByVal row As _740_648Row)
            Rows.Remove(row)
        End Sub

        '--aggiunge record tabella
        Public Sub Add_740_648Row(ByVal row As _740_648Row)
            Rows.Add(row)
        End Sub

        '--enumera record
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        '--crea nuova riga della tabella
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_648Row(builder)
        End Function

        '--restituisce tipo numerazione record in tabella
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_648Row)
        End Function

        '--data la chiave, restituisce il record se esiste
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, _
                                        ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_648Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_648Row)
        End Function

    End Class

    '######## DataRow

    <DebuggerStepThrough()> Public Class _740_648Row
        Inherits DataRowBase

        Private dt740_648 As _740_648DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_648 = CType(Me.Table, _740_648DataTable)
        End Sub

        ' Campo : FLAG

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_648.FLAGColumn), dt740_648.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.FLAGColumn), Value, dt740_648.FLAGColumn.ColumnName)
            End Set
        End Property

        ' Campo : DatVar

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_648.DatVarColumn), dt740_648.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.DatVarColumn), Value, dt740_648.DatVarColumn.ColumnName)
            End Set
        End Property


        ' Campo : OraVar

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_648.OraVarColumn), dt740_648.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.OraVarColumn), Value, dt740_648.OraVarColumn.ColumnName)
            End Set
        End Property


        ' Campo : FlagEdit

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_648.FlagEditColumn), dt740_648.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.FlagEditColumn), Value, dt740_648.FlagEditColumn.ColumnName)
            End Set
        End Property

        ' Campo : ChiavePadreDic

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_648.ChiavePadreDicColumn), dt740_648.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.ChiavePadreDicColumn), Value, dt740_648.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ' Campo : ChiavePadreCustom

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_648.ChiavePadreCustomColumn), dt740_648.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.ChiavePadreCustomColumn), Value, dt740_648.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ' Campo : ChiaveCustom

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_648.ChiaveCustomColumn), dt740_648.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.ChiaveCustomColumn), Value, dt740_648.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ' Campo : CodFis

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt740_648.CodFisColumn), dt740_648.CodFisColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.CodFisColumn), Value, dt740_648.CodFisColumn.ColumnName)
            End Set
        End Property

        ' Campo : Redd

        Public Property Redd() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.ReddColumn), dt740_648.ReddColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.ReddColumn), Value, dt740_648.ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.ReddColumn), dt740_648.ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : Fondi

        Public Property Fondi() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.FondiColumn), dt740_648.FondiColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.FondiColumn), Value, dt740_648.FondiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Fondi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.FondiColumn), dt740_648.FondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : CredEstero

        Public Property CredEstero() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.CredEsteroColumn), dt740_648.CredEsteroColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.CredEsteroColumn), Value, dt740_648.CredEsteroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.CredEsteroColumn), dt740_648.CredEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : Rit

        Public Property Rit() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.RitColumn), dt740_648.RitColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.RitColumn), Value, dt740_648.RitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Rit(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.RitColumn), dt740_648.RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : EccImp

        Public Property EccImp() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.EccImpColumn), dt740_648.EccImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.EccImpColumn), Value, dt740_648.EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.EccImpColumn), dt740_648.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : AltriCred

        Public Property AltriCred() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.AltriCredColumn), dt740_648.AltriCredColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.AltriCredColumn), Value, dt740_648.AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.AltriCredColumn), dt740_648.AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : AccVers

        Public Property AccVers() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.AccVersColumn), dt740_648.AccVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.AccVersColumn), Value, dt740_648.AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.AccVersColumn), dt740_648.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : ImpEst

        Public Property ImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt740_648.ImpEstColumn), dt740_648.ImpEstColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                SetField(Me(dt740_648.ImpEstColumn), Value, dt740_648.ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_648.ImpEstColumn), dt740_648.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' Campo : TrustEstero

        Public Property TrustEstero() As String
            Get
                Return GetFieldString(Me(dt740_648.TrustEsteroColumn), dt740_648.TrustEsteroColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.TrustEsteroColumn), Value, dt740_648.TrustEsteroColumn.ColumnName)
            End Set
        End Property

        ' Campo : Sys_NumArc

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_648.Sys_NumArcColumn), dt740_648.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt740_648.Sys_NumArcColumn), Value, dt740_648.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ' Campo : Sys_Identity

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_648.Sys_IdentityColumn), dt740_648.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Int32)
                SetField(Me(dt740_648.Sys_IdentityColumn), Value, dt740_648.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ' Campo : Sys_NumDic

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt740_648.Sys_NumDicColumn), dt740_648.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Int32)
                SetField(Me(dt740_648.Sys_NumDicColumn), Value, dt740_648.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


End Class

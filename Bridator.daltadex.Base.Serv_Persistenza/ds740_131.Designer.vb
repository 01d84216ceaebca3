Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),
 Global.System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_131
    Inherits DataSetBase

    Private dt740_131 As _740_131DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If strSchema IsNot Nothing Then
            Dim ds As DataSet

            ds = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            If ds.Tables("740_131") IsNot Nothing Then
                Tables.Add(New _740_131DataTable(ds.Tables("740_131")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub


    Friend Sub InitVars()
        Me.dt740_131 = CType(Me.Tables("740_131"), _740_131DataTable)
        If dt740_131 IsNot Nothing Then dt740_131.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_131"

        Me.EnforceConstraints = True

        Me.dt740_131 = New _740_131DataTable()
        Me.Tables.Add(dt740_131)
    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If tb.GetType() = objtype Then
                Return tb
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_131() As _740_131DataTable
        Get
            Return Me.dt740_131
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_131 = DirectCast(MyBase.Clone(), ds740_131)
        ds.InitVars()
        Return ds
    End Function


    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_131DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcC4_CodPremio As DataColumn
        Private dcC4_TassazOrd As DataColumn
        Private dcC4_ImpostaSost As DataColumn
        Private dcC4_Ritenute As DataColumn
        Private dcC4_Benefit As DataColumn
        Private dcC4_BenefitTassOrd As DataColumn
        Private dcC4_BarTassord As DataColumn
        Private dcC4_BarImpostaSost As DataColumn
        Private dcC4_BarAssRequisiti As DataColumn
        Private dcC4_SommeTassazOrd As DataColumn
        Private dcC4_SommeImpostaSost As DataColumn
        Private dcC4_Debito As DataColumn
        Private dcC4_Eccedenza As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        Friend Sub New()
            MyBase.New("740_131")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub


        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcC4_CodPremio = MyBase.Columns("C4_CodPremio")
            dcC4_TassazOrd = MyBase.Columns("C4_TassazOrd")
            dcC4_ImpostaSost = MyBase.Columns("C4_ImpostaSost")
            dcC4_Ritenute = MyBase.Columns("C4_Ritenute")
            dcC4_Benefit = MyBase.Columns("C4_Benefit")
            dcC4_BenefitTassOrd = MyBase.Columns("C4_BenefitTassOrd")
            dcC4_BarTassord = MyBase.Columns("C4_BarTassord")
            dcC4_BarImpostaSost = MyBase.Columns("C4_BarImpostaSost")
            dcC4_BarAssRequisiti = MyBase.Columns("C4_BarAssRequisiti")
            dcC4_SommeTassazOrd = MyBase.Columns("C4_SommeTassazOrd")
            dcC4_SommeImpostaSost = MyBase.Columns("C4_SommeImpostaSost")
            dcC4_Debito = MyBase.Columns("C4_Debito")
            dcC4_Eccedenza = MyBase.Columns("C4_Eccedenza")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub


        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcC4_CodPremio = New DataColumn("C4_CodPremio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_CodPremio)

            dcC4_TassazOrd = New DataColumn("C4_TassazOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_TassazOrd)

            dcC4_ImpostaSost = New DataColumn("C4_ImpostaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_ImpostaSost)

            dcC4_Ritenute = New DataColumn("C4_Ritenute", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_Ritenute)

            dcC4_Benefit = New DataColumn("C4_Benefit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_Benefit)

            dcC4_BenefitTassOrd = New DataColumn("C4_BenefitTassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_BenefitTassOrd)

            dcC4_BarTassord = New DataColumn("C4_BarTassord", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC4_BarTassord.MaxLength = 1
            MyBase.Columns.Add(dcC4_BarTassord)

            dcC4_BarImpostaSost = New DataColumn("C4_BarImpostaSost", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC4_BarImpostaSost.MaxLength = 1
            MyBase.Columns.Add(dcC4_BarImpostaSost)

            dcC4_BarAssRequisiti = New DataColumn("C4_BarAssRequisiti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC4_BarAssRequisiti.MaxLength = 1
            MyBase.Columns.Add(dcC4_BarAssRequisiti)

            dcC4_SommeTassazOrd = New DataColumn("C4_SommeTassazOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_SommeTassazOrd)

            dcC4_SommeImpostaSost = New DataColumn("C4_SommeImpostaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_SommeImpostaSost)

            dcC4_Debito = New DataColumn("C4_Debito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_Debito)

            dcC4_Eccedenza = New DataColumn("C4_Eccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4_Eccedenza)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            Me.Constraints.Add(New UniqueConstraint("Uqc740_131",
                                                     New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber},
                                                     True))
        End Sub


        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property C4_CodPremioColumn() As DataColumn
            Get
                Return Me.dcC4_CodPremio
            End Get
        End Property

        Public ReadOnly Property C4_TassazOrdColumn() As DataColumn
            Get
                Return Me.dcC4_TassazOrd
            End Get
        End Property

        Public ReadOnly Property C4_ImpostaSostColumn() As DataColumn
            Get
                Return Me.dcC4_ImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_RitenuteColumn() As DataColumn
            Get
                Return Me.dcC4_Ritenute
            End Get
        End Property

        Public ReadOnly Property C4_BenefitColumn() As DataColumn
            Get
                Return Me.dcC4_Benefit
            End Get
        End Property

        Public ReadOnly Property C4_BenefitTassOrdColumn() As DataColumn
            Get
                Return Me.dcC4_BenefitTassOrd
            End Get
        End Property

        Public ReadOnly Property C4_BarTassordColumn() As DataColumn
            Get
                Return Me.dcC4_BarTassord
            End Get
        End Property

        Public ReadOnly Property C4_BarImpostaSostColumn() As DataColumn
            Get
                Return Me.dcC4_BarImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_BarAssRequisitiColumn() As DataColumn
            Get
                Return Me.dcC4_BarAssRequisiti
            End Get
        End Property

        Public ReadOnly Property C4_SommeTassazOrdColumn() As DataColumn
            Get
                Return Me.dcC4_SommeTassazOrd
            End Get
        End Property

        Public ReadOnly Property C4_SommeImpostaSostColumn() As DataColumn
            Get
                Return Me.dcC4_SommeImpostaSost
            End Get
        End Property

        Public ReadOnly Property C4_DebitoColumn() As DataColumn
            Get
                Return Me.dcC4_Debito
            End Get
        End Property

        Public ReadOnly Property C4_EccedenzaColumn() As DataColumn
            Get
                Return Me.dcC4_Eccedenza
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_131Row
            Get
                Return CType(Me.Rows(index), _740_131Row)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable
            Dim dt As _740_131DataTable = DirectCast(MyBase.Clone(), _740_131DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_131Row() As _740_131Row
            Return CType(Me.NewRow(), _740_131Row)
        End Function

        Public Sub Remove_740_131Row(ByVal row As _740_131Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_131Row(ByVal row As _740_131Row)
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_131Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_131Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_131Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_131Row)
        End Function

    End Class


    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_131Row
        Inherits DataRowBase

        Private dt740_131 As _740_131DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_131 = DirectCast(MyBase.Table, _740_131DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.FLAGColumn), dt740_131.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.FLAGColumn), value, dt740_131.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.ChiavePadreColumn), dt740_131.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.ChiavePadreColumn), value, dt740_131.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.ChiaveCustomColumn), dt740_131.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.ChiaveCustomColumn), value, dt740_131.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.ChiaveMovColumn), dt740_131.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.ChiaveMovColumn), value, dt740_131.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property C4_CodPremio() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_131.C4_CodPremioColumn), dt740_131.C4_CodPremioColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(MyBase.Item(dt740_131.C4_CodPremioColumn), value, dt740_131.C4_CodPremioColumn.ColumnName)
            End Set
        End Property

        Public Property C4_TassazOrd() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_TassazOrdColumn), dt740_131.C4_TassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_TassazOrdColumn), value, dt740_131.C4_TassazOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TassazOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_TassazOrdColumn), dt740_131.C4_TassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_ImpostaSost() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_ImpostaSostColumn), dt740_131.C4_ImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_ImpostaSostColumn), value, dt740_131.C4_ImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_ImpostaSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_ImpostaSostColumn), dt740_131.C4_ImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Ritenute() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_RitenuteColumn), dt740_131.C4_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_RitenuteColumn), value, dt740_131.C4_RitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Ritenute(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_RitenuteColumn), dt740_131.C4_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Benefit() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_BenefitColumn), dt740_131.C4_BenefitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_BenefitColumn), value, dt740_131.C4_BenefitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Benefit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_BenefitColumn), dt740_131.C4_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_BenefitTassOrd() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_BenefitTassOrdColumn), dt740_131.C4_BenefitTassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_BenefitTassOrdColumn), value, dt740_131.C4_BenefitTassOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_BenefitTassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_BenefitTassOrdColumn), dt740_131.C4_BenefitTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_BarTassord() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.C4_BarTassordColumn), dt740_131.C4_BarTassordColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.C4_BarTassordColumn), value, dt740_131.C4_BarTassordColumn.ColumnName)
            End Set
        End Property

        Public Property C4_BarImpostaSost() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.C4_BarImpostaSostColumn), dt740_131.C4_BarImpostaSostColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.C4_BarImpostaSostColumn), value, dt740_131.C4_BarImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public Property C4_BarAssRequisiti() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_131.C4_BarAssRequisitiColumn), dt740_131.C4_BarAssRequisitiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_131.C4_BarAssRequisitiColumn), value, dt740_131.C4_BarAssRequisitiColumn.ColumnName)
            End Set
        End Property

        Public Property C4_SommeTassazOrd() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_SommeTassazOrdColumn), dt740_131.C4_SommeTassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_SommeTassazOrdColumn), value, dt740_131.C4_SommeTassazOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_SommeTassazOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_SommeTassazOrdColumn), dt740_131.C4_SommeTassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_SommeImpostaSost() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_SommeImpostaSostColumn), dt740_131.C4_SommeImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_SommeImpostaSostColumn), value, dt740_131.C4_SommeImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_SommeImpostaSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_SommeImpostaSostColumn), dt740_131.C4_SommeImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Debito() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_DebitoColumn), dt740_131.C4_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_DebitoColumn), value, dt740_131.C4_DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Debito(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_DebitoColumn), dt740_131.C4_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Eccedenza() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_EccedenzaColumn), dt740_131.C4_EccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_131.C4_EccedenzaColumn), value, dt740_131.C4_EccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Eccedenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_131.C4_EccedenzaColumn), dt740_131.C4_EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_131.Sys_IdentityColumn), dt740_131.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(MyBase.Item(dt740_131.Sys_IdentityColumn), value, dt740_131.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_131.Sys_ProcessIdColumn), dt740_131.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(MyBase.Item(dt740_131.Sys_ProcessIdColumn), value, dt740_131.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_131.Sys_UserNumberColumn), dt740_131.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(MyBase.Item(dt740_131.Sys_UserNumberColumn), value, dt740_131.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Option Strict On
Option Explicit On


<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_069
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_069 As _740_069DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New( _
                ByVal info As System.Runtime.Serialization.SerializationInfo, _
                ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            Dim xtr As Xml.XmlTextReader = New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            xtr.XmlResolver = Nothing
            ds.ReadXmlSchema(xtr)

            If Not ds.Tables("740_069") Is Nothing Then Tables.Add(New _740_069DataTable(ds.Tables("740_069")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_069 = CType(Tables("740_069"), _740_069DataTable)
        If Not dt740_069 Is Nothing Then dt740_069.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_069"
        EnforceConstraints = True

        dt740_069 = New _740_069DataTable()
        Tables.Add(dt740_069)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_069() As _740_069DataTable
        Get
            Return dt740_069
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_069 = CType(MyBase.Clone, ds740_069)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_069DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParIva As DataColumn
        Private dcCodTrib As DataColumn
        Private dcPerImp As DataColumn
        Private dcErroriCont As DataColumn
        Private dcMaggiorCred As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_069")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcParIva = MyBase.Columns("ParIva")
            dcCodTrib = MyBase.Columns("CodTrib")
            dcPerImp = MyBase.Columns("PerImp")
            dcErroriCont = MyBase.Columns("ErroriCont")
            dcMaggiorCred = MyBase.Columns("MaggiorCred")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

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
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            MyBase.Columns.Add(dcParIva)
            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(dcCodTrib)
            dcPerImp = New DataColumn("PerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerImp.MaxLength = 4
            MyBase.Columns.Add(dcPerImp)
            dcErroriCont = New DataColumn("ErroriCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErroriCont)
            dcMaggiorCred = New DataColumn("MaggiorCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaggiorCred)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New UniqueConstraint("Uqc740_069", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property

        Public ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return dcPerImp
            End Get
        End Property

        Public ReadOnly Property ErroriContColumn() As DataColumn
            Get
                Return dcErroriCont
            End Get
        End Property

        Public ReadOnly Property MaggiorCredColumn() As DataColumn
            Get
                Return dcMaggiorCred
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_069Row
            Get
                Return CType(MyBase.Rows(index), _740_069Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_069DataTable = CType(MyBase.Clone, _740_069DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_069Row() As _740_069Row
            Return CType(Me.NewRow, _740_069Row)
        End Function

        Public Sub Remove_740_069Row(ByVal row As _740_069Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_069Row(ByVal row As _740_069Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_069Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_069Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_069Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_069Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_069Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_069 As _740_069DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_069 = CType(Me.Table, _740_069DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.FLAGColumn), dt740_069.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.FLAGColumn), Value, dt740_069.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.DatVarColumn), dt740_069.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.DatVarColumn), Value, dt740_069.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.OraVarColumn), dt740_069.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.OraVarColumn), Value, dt740_069.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.FlagEditColumn), dt740_069.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.FlagEditColumn), Value, dt740_069.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.ChiavePadreColumn), dt740_069.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.ChiavePadreColumn), Value, dt740_069.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.ChiaveCustomColumn), dt740_069.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.ChiaveCustomColumn), Value, dt740_069.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.ChiaveMovColumn), dt740_069.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.ChiaveMovColumn), Value, dt740_069.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.ParIvaColumn), dt740_069.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.ParIvaColumn), Value, dt740_069.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.CodTribColumn), dt740_069.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.CodTribColumn), Value, dt740_069.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property PerImp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.PerImpColumn), dt740_069.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.PerImpColumn), Value, dt740_069.PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property ErroriCont() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_069.ErroriContColumn), dt740_069.ErroriContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_069.ErroriContColumn), Value, dt740_069.ErroriContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErroriCont(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_069.ErroriContColumn), dt740_069.ErroriContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MaggiorCred() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_069.MaggiorCredColumn), dt740_069.MaggiorCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_069.MaggiorCredColumn), Value, dt740_069.MaggiorCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaggiorCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_069.MaggiorCredColumn), dt740_069.MaggiorCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_069.Sys_NumArcColumn), dt740_069.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_069.Sys_NumArcColumn), Value, dt740_069.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_069.Sys_IdentityColumn), dt740_069.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_069.Sys_IdentityColumn), Value, dt740_069.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_069.Sys_NumDicColumn), dt740_069.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_069.Sys_NumDicColumn), Value, dt740_069.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

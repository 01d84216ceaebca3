Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_137
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_137 As _740_137DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (XmlSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(XmlSchema)))
            If Not (ds.Tables("740_137") Is Nothing) Then Me.Tables.Add(New _740_137DataTable(ds.Tables("740_137")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_137 = CType(Me.Tables("740_137"), _740_137DataTable)
        If Not (Me.dt740_137 Is Nothing) Then Me.dt740_137.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_137"
        Me.EnforceConstraints = True

        Me.dt740_137 = New _740_137DataTable()
        Me.Tables.Add(dt740_137)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_137() As _740_137DataTable
        Get
            Return Me.dt740_137
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_137 = CType(MyBase.Clone(), ds740_137)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_137DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_137")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcDenomDip = MyBase.Columns("DenomDip")
            Me.dcDatPart = MyBase.Columns("DatPart")
            Me.dcDatArr = MyBase.Columns("DatArr")
            Me.dcNumGG = MyBase.Columns("NumGG")
            Me.dcEstremiDoc = MyBase.Columns("EstremiDoc")
            Me.dcCodComDest = MyBase.Columns("CodComDest")
            Me.dcComDest = MyBase.Columns("ComDest")
            Me.dcProDest = MyBase.Columns("ProDest")
            Me.dcCapDest = MyBase.Columns("CapDest")
            Me.dcIndDest = MyBase.Columns("IndDest")
            Me.dcTipo = MyBase.Columns("Tipo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDenomDip)
            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPart)
            Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatArr)
            Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGG)
            Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(Me.dcEstremiDoc)
            Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComDest)
            Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            MyBase.Columns.Add(Me.dcComDest)
            Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            MyBase.Columns.Add(Me.dcProDest)
            Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapDest)
            Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndDest)
            Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_137", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return Me.dcDenomDip
            End Get
        End Property

        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return Me.dcDatPart
            End Get
        End Property

        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return Me.dcDatArr
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return Me.dcNumGG
            End Get
        End Property

        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return Me.dcEstremiDoc
            End Get
        End Property

        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return Me.dcCodComDest
            End Get
        End Property

        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return Me.dcComDest
            End Get
        End Property

        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return Me.dcProDest
            End Get
        End Property

        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return Me.dcCapDest
            End Get
        End Property

        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return Me.dcIndDest
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_137Row
            Get
                Return CType(MyBase.Rows(index), _740_137Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_137DataTable = CType(MyBase.Clone(), _740_137DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_137Row() As _740_137Row
            Return CType(MyBase.NewRow(), _740_137Row)
        End Function

        Public Sub Remove_740_137Row(ByVal row As _740_137Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_137Row(ByVal row As _740_137Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_137Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_137Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_137Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_137Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_137Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_137 As _740_137DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_137 = CType(Me.Table, _740_137DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.FLAGColumn), Me.dt740_137.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.FLAGColumn), value, Me.dt740_137.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.DatVarColumn), Me.dt740_137.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.DatVarColumn), value, Me.dt740_137.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.OraVarColumn), Me.dt740_137.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.OraVarColumn), value, Me.dt740_137.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.FlagEditColumn), Me.dt740_137.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.FlagEditColumn), value, Me.dt740_137.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ChiavePadreDicColumn), Me.dt740_137.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ChiavePadreDicColumn), value, Me.dt740_137.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ChiavePadreCustomColumn), Me.dt740_137.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ChiavePadreCustomColumn), value, Me.dt740_137.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ChiaveCustomColumn), Me.dt740_137.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ChiaveCustomColumn), value, Me.dt740_137.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ChiaveMovColumn), Me.dt740_137.ChiaveMovColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ChiaveMovColumn), value, Me.dt740_137.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_137.CalcoloColumn), Me.dt740_137.CalcoloColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_137", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_137.CalcoloColumn), value, Me.dt740_137.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DenomDip() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.DenomDipColumn), Me.dt740_137.DenomDipColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.DenomDipColumn), value, Me.dt740_137.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property DatPart() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.DatPartColumn), Me.dt740_137.DatPartColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.DatPartColumn), value, Me.dt740_137.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.DatArrColumn), Me.dt740_137.DatArrColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.DatArrColumn), value, Me.dt740_137.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_137.NumGGColumn), Me.dt740_137.NumGGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.NumGGColumn), value, Me.dt740_137.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.EstremiDocColumn), Me.dt740_137.EstremiDocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.EstremiDocColumn), value, Me.dt740_137.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.CodComDestColumn), Me.dt740_137.CodComDestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.CodComDestColumn), value, Me.dt740_137.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ComDestColumn), Me.dt740_137.ComDestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ComDestColumn), value, Me.dt740_137.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.ProDestColumn), Me.dt740_137.ProDestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ProDestColumn), value, Me.dt740_137.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.CapDestColumn), Me.dt740_137.CapDestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.CapDestColumn), value, Me.dt740_137.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.IndDestColumn), Me.dt740_137.IndDestColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.IndDestColumn), value, Me.dt740_137.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_137.TipoColumn), Me.dt740_137.TipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_137", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_137.TipoColumn), value, Me.dt740_137.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Provenienza() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_137.ProvenienzaColumn), Me.dt740_137.ProvenienzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.ProvenienzaColumn), value, Me.dt740_137.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_137.Sys_NumArcColumn), Me.dt740_137.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.Sys_NumArcColumn), value, Me.dt740_137.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_137.Sys_IdentityColumn), Me.dt740_137.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.Sys_IdentityColumn), value, Me.dt740_137.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_137.Sys_NumDicColumn), Me.dt740_137.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_137.Sys_NumDicColumn), value, Me.dt740_137.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

Option Strict Off
Option Explicit On

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_071
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_071 As _740_071DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_071") Is Nothing Then Me.Tables.Add(New _740_071DataTable(ds.Tables("740_071")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
        dt740_071 = Me.Tables.Item("740_071")
        If Not dt740_071 Is Nothing Then dt740_071.InitVars()
    End Sub

    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_071"
        Me.EnforceConstraints = True

        dt740_071 = New _740_071DataTable
        Me.Tables.Add(dt740_071)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tbBase As System.Data.DataTable
        For Each tbBase In Me.Tables
            If tbBase.GetType().Equals(objtype) Then
                Return tbBase
            End If
        Next
        Return Nothing
    End Function


Public ReadOnly Property _740_071() As _740_071DataTable
   Get
      Return dt740_071
   End Get
End Property

Public Overrides Function Clone() As System.Data.DataSet
   Dim cln As ds740_071 = CType(MyBase.Clone, ds740_071)
   cln.InitVars()
   Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()> Public Class _740_071DataTable
   Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
   Implements System.Collections.IEnumerable

    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcS23c1 As System.Data.DataColumn
    Private dcS23c2 As System.Data.DataColumn
    Private dcS23c3 As System.Data.DataColumn
    Private dcS23c4 As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

    Friend Sub New()
        MyBase.New("740_071")
        InitClass()
        Me.NomeDatabase = "TELROTRO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As System.Data.DataTable)
        MyBase.New(table.TableName)
        Me.NomeDatabase = "TELROTRO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub InitVars()

        dcFLAG = Me.Columns("FLAG")
        dcDatVar = Me.Columns("DatVar")
        dcOraVar = Me.Columns("OraVar")
        dcFlagEdit = Me.Columns("FlagEdit")
        dcChiavePadreDic = Me.Columns("ChiavePadreDic")
        dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
        dcChiaveCustom = Me.Columns("ChiaveCustom")
        dcS23c1 = Me.Columns("S23c1")
        dcS23c2 = Me.Columns("S23c2")
        dcS23c3 = Me.Columns("S23c3")
        dcS23c4 = Me.Columns("S23c4")
        dcSys_NumArc = Me.Columns("Sys_NumArc")
        dcSys_Identity = Me.Columns("Sys_Identity")
        dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
        dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcFLAG.MaxLength = 1
        Me.Columns.Add(dcFLAG)

        dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcDatVar.MaxLength = 6
        Me.Columns.Add(dcDatVar)

        dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcOraVar.MaxLength = 4
        Me.Columns.Add(dcOraVar)

        dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcFlagEdit.MaxLength = 1
        Me.Columns.Add(dcFlagEdit)

        dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiavePadreDic.MaxLength = 4
        dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        Me.Columns.Add(dcChiavePadreDic)

        dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiavePadreCustom.MaxLength = 3
        dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        Me.Columns.Add(dcChiavePadreCustom)

        dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiaveCustom.MaxLength = 3
        dcChiaveCustom.ExtendedProperties.Add("PK", True)
        Me.Columns.Add(dcChiaveCustom)

        dcS23c1 = New System.Data.DataColumn("S23c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcS23c1.MaxLength = 11
        Me.Columns.Add(dcS23c1)

        dcS23c2 = New System.Data.DataColumn("S23c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(dcS23c2)

        dcS23c3 = New System.Data.DataColumn("S23c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcS23c3.MaxLength = 8
        Me.Columns.Add(dcS23c3)

        dcS23c4 = New System.Data.DataColumn("S23c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(dcS23c4)

        dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcSys_NumArc.MaxLength = 3
        Me.Columns.Add(dcSys_NumArc)

        dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        dcSys_Identity.AllowDBNull = False
        dcSys_Identity.AutoIncrement = True
        dcSys_Identity.AutoIncrementSeed = 1
        dcSys_Identity.AutoIncrementStep = 1
        Me.Columns.Add(dcSys_Identity)

        dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        dcSys_NumDic.AllowDBNull = False
        Me.Columns.Add(dcSys_NumDic)

        Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_071", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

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

    Public ReadOnly Property S23c1Column() As System.Data.DataColumn
        Get
            Return dcS23c1
        End Get
    End Property

    Public ReadOnly Property S23c2Column() As System.Data.DataColumn
        Get
            Return dcS23c2
        End Get
    End Property

    Public ReadOnly Property S23c3Column() As System.Data.DataColumn
        Get
            Return dcS23c3
        End Get
    End Property

    Public ReadOnly Property S23c4Column() As System.Data.DataColumn
        Get
            Return dcS23c4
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

    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_071Row
        Get
            Return Me.Rows(index)
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
        Dim cln As _740_071DataTable = CType(MyBase.Clone, _740_071DataTable)
        cln.InitVars()
        Return cln
    End Function

    Public Function New_740_071Row() As _740_071Row
        Return CType(Me.NewRow, _740_071Row)
    End Function

    Public Sub Remove_740_071Row(ByVal row As _740_071Row)
        Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_071Row(ByVal row As _740_071Row)
        Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator()
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
        Return New _740_071Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_071Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_071Row
        Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_071Row)
    End Function
End Class

<System.Diagnostics.DebuggerStepThrough()> Public Class _740_071Row
   Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

   Private dt740_071 As _740_071DataTable

   Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)
      dt740_071 = CType(Me.Table, _740_071DataTable)
   End Sub

   Public Property FLAG() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.FLAGColumn), dt740_071.FLAGColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.FLAGColumn), Value, dt740_071.FLAGColumn.ColumnName)
        End Set
    End Property

   Public Property DatVar() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.DatVarColumn), dt740_071.DatVarColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.DatVarColumn), Value, dt740_071.DatVarColumn.ColumnName)
        End Set
    End Property

   Public Property OraVar() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.OraVarColumn), dt740_071.OraVarColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.OraVarColumn), Value, dt740_071.OraVarColumn.ColumnName)
        End Set
    End Property

   Public Property FlagEdit() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.FlagEditColumn), dt740_071.FlagEditColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.FlagEditColumn), Value, dt740_071.FlagEditColumn.ColumnName)
        End Set
    End Property

   Public Property ChiavePadreDic() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.ChiavePadreDicColumn), dt740_071.ChiavePadreDicColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.ChiavePadreDicColumn), Value, dt740_071.ChiavePadreDicColumn.ColumnName)
        End Set
    End Property

   Public Property ChiavePadreCustom() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.ChiavePadreCustomColumn), dt740_071.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.ChiavePadreCustomColumn), Value, dt740_071.ChiavePadreCustomColumn.ColumnName)
        End Set
    End Property

   Public Property ChiaveCustom() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.ChiaveCustomColumn), dt740_071.ChiaveCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.ChiaveCustomColumn), Value, dt740_071.ChiaveCustomColumn.ColumnName)
        End Set
    End Property

   Public Property S23c1() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.S23c1Column), dt740_071.S23c1Column.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.S23c1Column), Value, dt740_071.S23c1Column.ColumnName)
        End Set
    End Property

   Public Property S23c2() As System.Int16
        Get
            Return MyBase.GetFieldShort(Me.Item(dt740_071.S23c2Column), dt740_071.S23c2Column.ColumnName)
        End Get
        Set(ByVal Value As System.Int16)
            If Not "0|1|2".Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S23c2 della tabella 740_071", Value.ToString)) Else Me.SetField(Me.Item(dt740_071.S23c2Column), Value, dt740_071.S23c2Column.ColumnName)
        End Set
    End Property

   Public Property S23c3() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.S23c3Column), dt740_071.S23c3Column.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.S23c3Column), Value, dt740_071.S23c3Column.ColumnName)
        End Set
    End Property

   Public Property S23c4() As System.Int64
        Get
            Return MyBase.GetFieldlong(Me.Item(dt740_071.S23c4Column), dt740_071.S23c4Column.ColumnName, False)
        End Get
        Set(ByVal Value As System.Int64)
            Me.SetField(Me.Item(dt740_071.S23c4Column), Value, dt740_071.S23c4Column.ColumnName)
        End Set
    End Property

   Public ReadOnly Property S23c4(ByVal bolNegative As Boolean) As System.Int64
      Get
         Return MyBase.GetFieldlong(Me.Item(dt740_071.S23c4Column), dt740_071.S23c4Column.ColumnName, bolNegative)
      End Get
   End Property

   Public Property Sys_NumArc() As System.String
        Get
            Return MyBase.GetFieldString(Me.Item(dt740_071.Sys_NumArcColumn), dt740_071.Sys_NumArcColumn.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Me.SetField(Me.Item(dt740_071.Sys_NumArcColumn), Value, dt740_071.Sys_NumArcColumn.ColumnName)
        End Set
    End Property

   Public Property Sys_Identity() As System.Int32
        Get
            Return MyBase.GetFieldInt(Me.Item(dt740_071.Sys_IdentityColumn), dt740_071.Sys_IdentityColumn.ColumnName)
        End Get
        Set(ByVal Value As System.Int32)
            Me.SetField(Me.Item(dt740_071.Sys_IdentityColumn), Value, dt740_071.Sys_IdentityColumn.ColumnName)
        End Set
    End Property

   Public Property Sys_NumDic() As System.Int32
        Get
            Return MyBase.GetFieldInt(Me.Item(dt740_071.Sys_NumDicColumn), dt740_071.Sys_NumDicColumn.ColumnName)
        End Get
        Set(ByVal Value As System.Int32)
            Me.SetField(Me.Item(dt740_071.Sys_NumDicColumn), Value, dt740_071.Sys_NumDicColumn.ColumnName)
        End Set
    End Property

End Class

End Class

Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


<System.Diagnostics.DebuggerStepThrough()> _
<Serializable()> Public Class ds740_485
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " New "
    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim xmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If (Not (xmlSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            Dim schemaReader As New System.Xml.XmlTextReader(New System.IO.StringReader(xmlSchema))
            schemaReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("740_485")) Is Nothing) Then Me.Tables.Add(New _740_485DataTable(ds.Tables("740_485")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_485 = CType(Me.Tables("740_485"), _740_485DataTable)
        If (Not (Me.dt740_485) Is Nothing) Then Me.dt740_485.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_485"
        Me.EnforceConstraints = True
        Me.dt740_485 = New _740_485DataTable()
        Me.Tables.Add(Me.dt740_485)
    End Sub
#End Region

#Region " ShouldSerialize "
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "GetTabellaByType"
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each objtable As DataTable In Me.Tables
            If (System.Object.Equals(objtable.GetType(), objtype)) Then
                Return CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Table Properties "
    Private dt740_485 As _740_485DataTable
    Public ReadOnly Property _740_485() As _740_485DataTable
        Get
            Return Me.dt740_485
        End Get
    End Property
#End Region

#Region "Clone"
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_485 = CType(MyBase.Clone, ds740_485)
        cln.InitVars()
        Return cln
    End Function
#End Region


#Region " Tabella [740_485] "
<System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_485DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region "Colonne"
    Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit As System.Data.DataColumn
    Private dcKeyAuto As System.Data.DataColumn
    Private dcDichiarazione As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn

#End Region

#Region " New "
    Friend Sub New()
        MyBase.New("740_485")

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
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcKeyAuto = MyBase.Columns("KeyAuto")
        Me.dcDichiarazione = MyBase.Columns("Dichiarazione")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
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

        Me.dcKeyAuto = New System.Data.DataColumn("KeyAuto", GetType(Int32), Nothing, System.Data.MappingType.Element)
        Me.dcKeyAuto.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyAuto)

        Me.dcDichiarazione = New System.Data.DataColumn("Dichiarazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDichiarazione.MaxLength = 4
        Me.dcDichiarazione.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcDichiarazione)

        Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)

        Dim pk(1) As System.Data.DataColumn
        pk(0) = Me.dcDichiarazione
        pk(1) = Me.dcSys_Identity

        Dim c As System.Data.UniqueConstraint
        c = New UniqueConstraint("Uqc740_485", pk, True)
        MyBase.Constraints.Add(c)

    End Sub
#End Region

#Region " Colonne "
    Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
        Get
            Return Me.dcFLAG
        End Get
    End Property

    Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
        Get
            Return Me.dcDatVar
        End Get
    End Property

    Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
        Get
            Return Me.dcOraVar
        End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
        Get
            Return Me.dcFlagEdit
        End Get
    End Property

    Public ReadOnly Property KeyAutoColumn() As System.Data.DataColumn
        Get
            Return Me.dcKeyAuto
        End Get
    End Property

    Public ReadOnly Property DichiarazioneColumn() As System.Data.DataColumn
        Get
            Return Me.dcDichiarazione
        End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
        Get
            Return Me.dcSys_Identity
        End Get
    End Property

#End Region

#Region " Collection "
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_485Row
        Get
            Return CType(Me.Rows(index), _740_485Row)
        End Get
    End Property


#End Region


#Region "Clone"
    Public Overrides Function Clone() As DataTable
        Dim cln As _740_485DataTable = CType(MyBase.Clone, _740_485DataTable)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " New_Row "
    Public Function New_740_485Row() As _740_485Row
        Return CType(Me.NewRow(), _740_485Row)
    End Function

    Public Sub Remove_740_485Row(ByVal row As _740_485Row)
        Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_485Row(ByVal row As _740_485Row)
        Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator
    End Function

#End Region

#Region " FindBy "

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _740_485Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_485Row)
    End Function


    Public Function FindByKey(ByVal Dichiarazione As String, ByVal Sys_Identity As Integer) As _740_485Row
        Return CType(Me.Rows.Find(New Object() {Dichiarazione, Sys_Identity}), _740_485Row)
    End Function

#End Region

  End Class
#End Region

#Region " Row "
<System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_485Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Dichiarazione tabella "
    Private dt740_485 As _740_485DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        Me.dt740_485 = CType(MyBase.Table, _740_485DataTable)
    End Sub

#End Region

#Region " Metodi per colonne di tipo string "

    Public Property FLAG() As String
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.FLAGColumn
        Dim obj As Object = Me.Item(dc)
        FLAG = MyBase.GetFieldString(Of Object)(obj, Me.dt740_485.FLAGColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As String)
        Dim dc As System.Data.DataColumn = Me.dt740_485.FLAGColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of String)(obj, Value, Me.dt740_485.FLAGColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.DatVarColumn
        Dim obj As Object = Me.Item(dc)
        DatVar = MyBase.GetFieldString(Of Object)(obj, Me.dt740_485.DatVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As String)
        Dim dc As System.Data.DataColumn = Me.dt740_485.DatVarColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of String)(obj, Value, Me.dt740_485.DatVarColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.OraVarColumn
        Dim obj As Object = Me.Item(dc)
        OraVar = MyBase.GetFieldString(Of Object)(obj, Me.dt740_485.OraVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As String)
        Dim dc As System.Data.DataColumn = Me.dt740_485.OraVarColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of String)(obj, Value, Me.dt740_485.OraVarColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.FlagEditColumn
        Dim obj As Object = Me.Item(dc)
        FlagEdit = MyBase.GetFieldString(Of Object)(obj, Me.dt740_485.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As String)
        Dim dc As System.Data.DataColumn = Me.dt740_485.FlagEditColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of String)(obj, Value, Me.dt740_485.FlagEditColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

    Public Property Dichiarazione() As String
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.DichiarazioneColumn
        Dim obj As Object = Me.Item(dc)
        Dichiarazione = MyBase.GetFieldString(Of Object)(obj, Me.dt740_485.DichiarazioneColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As String)
        Dim dc As System.Data.DataColumn = Me.dt740_485.DichiarazioneColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of String)(obj, Value, Me.dt740_485.DichiarazioneColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

#End Region

#Region " Metodi per colonne di tipo int32 "

    Public Property KeyAuto() As Integer
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.KeyAutoColumn
        Dim obj As Object = Me.Item(dc)
        KeyAuto = MyBase.GetFieldInt(Of Object)(obj, Me.dt740_485.KeyAutoColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As Integer)
        Dim dc As System.Data.DataColumn = Me.dt740_485.KeyAutoColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of Integer)(obj, Value, Me.dt740_485.KeyAutoColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Dim dc As System.Data.DataColumn = Me.dt740_485.Sys_IdentityColumn
        Dim obj As Object = Me.Item(dc)
        Sys_Identity = MyBase.GetFieldInt(Of Object)(obj, Me.dt740_485.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), obj) Then Me.Item(dc) = obj
      End Get
      Set(ByVal Value As Integer)
        Dim dc As System.Data.DataColumn = Me.dt740_485.Sys_IdentityColumn
        Dim obj As Object = Me.Item(dc)
        MyBase.SetField(Of Integer)(obj, Value, Me.dt740_485.Sys_IdentityColumn.ColumnName)
        Me.Item(dc) = obj
      End Set
    End Property

#End Region

  End Class
#End Region

End Class

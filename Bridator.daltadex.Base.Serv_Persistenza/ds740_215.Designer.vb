Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_215
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    'Tabelle
    Private dt740_215 As _740_215DataTable


    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("740_215") IsNot Nothing Then
                MyBase.Tables.Add(New _740_215DataTable(ds.Tables("740_215")))
            End If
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
        Me.dt740_215 = CType(Me.Tables("740_215"), _740_215DataTable)

        If Not (Me.dt740_215 Is Nothing) Then
            Me.dt740_215.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds740_215"
        Me.EnforceConstraints = True

        Me.dt740_215 = New _740_215DataTable()
        MyBase.Tables.Add(Me.dt740_215)
    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtable As System.Data.DataTable
        For Each objtable In MyBase.Tables
            If Object.Equals(objtable.GetType(), objtype) Then
                Return CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property [_740_215]() As _740_215DataTable
        Get
            Return Me.dt740_215
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        Dim clonedObject As ds740_215 = CType(MyBase.Clone, ds740_215)
        clonedObject.InitVars()
        Return clonedObject
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_215DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcN1_E_ImpoIni As System.Data.DataColumn
        Private dcN1_E_ImpoFin As System.Data.DataColumn
        Private dcN1_Perc As System.Data.DataColumn
        Private dcN1_E_Imposta As System.Data.DataColumn
        Private dcN2_E_ImpoIni As System.Data.DataColumn
        Private dcN2_E_ImpoFin As System.Data.DataColumn
        Private dcN2_Perc As System.Data.DataColumn
        Private dcN2_E_Imposta As System.Data.DataColumn
        Private dcN3_E_ImpoIni As System.Data.DataColumn
        Private dcN3_E_ImpoFin As System.Data.DataColumn
        Private dcN3_Perc As System.Data.DataColumn
        Private dcN3_E_Imposta As System.Data.DataColumn
        Private dcN1_E_ImpoIni_Old As System.Data.DataColumn
        Private dcN1_E_ImpoFin_Old As System.Data.DataColumn
        Private dcN1_Perc_Old As System.Data.DataColumn
        Private dcN1_E_Imposta_Old As System.Data.DataColumn
        Private dcN2_E_ImpoIni_Old As System.Data.DataColumn
        Private dcN2_E_ImpoFin_Old As System.Data.DataColumn
        Private dcN2_Perc_Old As System.Data.DataColumn
        Private dcN2_E_Imposta_Old As System.Data.DataColumn
        Private dcN3_E_ImpoIni_Old As System.Data.DataColumn
        Private dcN3_E_ImpoFin_Old As System.Data.DataColumn
        Private dcN3_Perc_Old As System.Data.DataColumn
        Private dcN3_E_Imposta_Old As System.Data.DataColumn
        Private dcN4_E_ImpoIni_Old As System.Data.DataColumn
        Private dcN4_E_ImpoFin_Old As System.Data.DataColumn
        Private dcN4_Perc_Old As System.Data.DataColumn
        Private dcN4_E_Imposta_Old As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_215")
            Me.InitClass()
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcN1_E_ImpoIni = MyBase.Columns("N1_E_ImpoIni")
            Me.dcN1_E_ImpoFin = MyBase.Columns("N1_E_ImpoFin")
            Me.dcN1_Perc = MyBase.Columns("N1_Perc")
            Me.dcN1_E_Imposta = MyBase.Columns("N1_E_Imposta")
            Me.dcN2_E_ImpoIni = MyBase.Columns("N2_E_ImpoIni")
            Me.dcN2_E_ImpoFin = MyBase.Columns("N2_E_ImpoFin")
            Me.dcN2_Perc = MyBase.Columns("N2_Perc")
            Me.dcN2_E_Imposta = MyBase.Columns("N2_E_Imposta")
            Me.dcN3_E_ImpoIni = MyBase.Columns("N3_E_ImpoIni")
            Me.dcN3_E_ImpoFin = MyBase.Columns("N3_E_ImpoFin")
            Me.dcN3_Perc = MyBase.Columns("N3_Perc")
            Me.dcN3_E_Imposta = MyBase.Columns("N3_E_Imposta")
            Me.dcN1_E_ImpoIni_Old = MyBase.Columns("N1_E_ImpoIni_Old")
            Me.dcN1_E_ImpoFin_Old = MyBase.Columns("N1_E_ImpoFin_Old")
            Me.dcN1_Perc_Old = MyBase.Columns("N1_Perc_Old")
            Me.dcN1_E_Imposta_Old = MyBase.Columns("N1_E_Imposta_Old")
            Me.dcN2_E_ImpoIni_Old = MyBase.Columns("N2_E_ImpoIni_Old")
            Me.dcN2_E_ImpoFin_Old = MyBase.Columns("N2_E_ImpoFin_Old")
            Me.dcN2_Perc_Old = MyBase.Columns("N2_Perc_Old")
            Me.dcN2_E_Imposta_Old = MyBase.Columns("N2_E_Imposta_Old")
            Me.dcN3_E_ImpoIni_Old = MyBase.Columns("N3_E_ImpoIni_Old")
            Me.dcN3_E_ImpoFin_Old = MyBase.Columns("N3_E_ImpoFin_Old")
            Me.dcN3_Perc_Old = MyBase.Columns("N3_Perc_Old")
            Me.dcN3_E_Imposta_Old = MyBase.Columns("N3_E_Imposta_Old")
            Me.dcN4_E_ImpoIni_Old = MyBase.Columns("N4_E_ImpoIni_Old")
            Me.dcN4_E_ImpoFin_Old = MyBase.Columns("N4_E_ImpoFin_Old")
            Me.dcN4_Perc_Old = MyBase.Columns("N4_Perc_Old")
            Me.dcN4_E_Imposta_Old = MyBase.Columns("N4_E_Imposta_Old")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 3
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcN1_E_ImpoIni = New System.Data.DataColumn("N1_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ImpoIni)
            Me.dcN1_E_ImpoFin = New System.Data.DataColumn("N1_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ImpoFin)
            Me.dcN1_Perc = New System.Data.DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Perc)
            Me.dcN1_E_Imposta = New System.Data.DataColumn("N1_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_Imposta)
            Me.dcN2_E_ImpoIni = New System.Data.DataColumn("N2_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoIni)
            Me.dcN2_E_ImpoFin = New System.Data.DataColumn("N2_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoFin)
            Me.dcN2_Perc = New System.Data.DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Perc)
            Me.dcN2_E_Imposta = New System.Data.DataColumn("N2_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_Imposta)
            Me.dcN3_E_ImpoIni = New System.Data.DataColumn("N3_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoIni)
            Me.dcN3_E_ImpoFin = New System.Data.DataColumn("N3_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoFin)
            Me.dcN3_Perc = New System.Data.DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Perc)
            Me.dcN3_E_Imposta = New System.Data.DataColumn("N3_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_Imposta)
            Me.dcN1_E_ImpoIni_Old = New System.Data.DataColumn("N1_E_ImpoIni_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ImpoIni_Old)
            Me.dcN1_E_ImpoFin_Old = New System.Data.DataColumn("N1_E_ImpoFin_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ImpoFin_Old)
            Me.dcN1_Perc_Old = New System.Data.DataColumn("N1_Perc_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Perc_Old)
            Me.dcN1_E_Imposta_Old = New System.Data.DataColumn("N1_E_Imposta_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_Imposta_Old)
            Me.dcN2_E_ImpoIni_Old = New System.Data.DataColumn("N2_E_ImpoIni_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoIni_Old)
            Me.dcN2_E_ImpoFin_Old = New System.Data.DataColumn("N2_E_ImpoFin_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoFin_Old)
            Me.dcN2_Perc_Old = New System.Data.DataColumn("N2_Perc_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_Perc_Old)
            Me.dcN2_E_Imposta_Old = New System.Data.DataColumn("N2_E_Imposta_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_Imposta_Old)
            Me.dcN3_E_ImpoIni_Old = New System.Data.DataColumn("N3_E_ImpoIni_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoIni_Old)
            Me.dcN3_E_ImpoFin_Old = New System.Data.DataColumn("N3_E_ImpoFin_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoFin_Old)
            Me.dcN3_Perc_Old = New System.Data.DataColumn("N3_Perc_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Perc_Old)
            Me.dcN3_E_Imposta_Old = New System.Data.DataColumn("N3_E_Imposta_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_Imposta_Old)
            Me.dcN4_E_ImpoIni_Old = New System.Data.DataColumn("N4_E_ImpoIni_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_ImpoIni_Old)
            Me.dcN4_E_ImpoFin_Old = New System.Data.DataColumn("N4_E_ImpoFin_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_ImpoFin_Old)
            Me.dcN4_Perc_Old = New System.Data.DataColumn("N4_Perc_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Perc_Old)
            Me.dcN4_E_Imposta_Old = New System.Data.DataColumn("N4_E_Imposta_Old", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_E_Imposta_Old)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_215", New System.Data.DataColumn() {Me.dcChiavePadre}, True))
        End Sub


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

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N1_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Perc
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpostaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N2_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Perc
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpostaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N3_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Perc
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpostaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoIni_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoIni_Old
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoFin_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoFin_Old
            End Get
        End Property

        Public ReadOnly Property N1_Perc_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Perc_Old
            End Get
        End Property

        Public ReadOnly Property N1_E_Imposta_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_Imposta_Old
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoIni_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoIni_Old
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoFin_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoFin_Old
            End Get
        End Property

        Public ReadOnly Property N2_Perc_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Perc_Old
            End Get
        End Property

        Public ReadOnly Property N2_E_Imposta_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_Imposta_Old
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoIni_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoIni_Old
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoFin_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoFin_Old
            End Get
        End Property

        Public ReadOnly Property N3_Perc_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Perc_Old
            End Get
        End Property

        Public ReadOnly Property N3_E_Imposta_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_Imposta_Old
            End Get
        End Property

        Public ReadOnly Property N4_E_ImpoIni_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_E_ImpoIni_Old
            End Get
        End Property

        Public ReadOnly Property N4_E_ImpoFin_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_E_ImpoFin_Old
            End Get
        End Property

        Public ReadOnly Property N4_Perc_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Perc_Old
            End Get
        End Property

        Public ReadOnly Property N4_E_Imposta_OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_E_Imposta_Old
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_215Row
            Get
                Return CType(Me.Rows(index), _740_215Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim clondedTable As _740_215DataTable = CType(MyBase.Clone, _740_215DataTable)
            clondedTable.InitVars()
            Return clondedTable
        End Function

        Public Function New_740_215Row() As _740_215Row
            Return CType(Me.NewRow, _740_215Row)
        End Function

        Public Sub Remove_740_215Row(ByVal row As _740_215Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_215Row(ByVal row As _740_215Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_215Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_215Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String) As _740_215Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_215Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_215Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_215 As _740_215DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_215 = CType(Me.Table, _740_215DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim ret As System.String
                ret = Me.GetFieldString(Me(Me.dt740_215.FLAGColumn), Me.dt740_215.FLAGColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_215.FLAGColumn), Value, Me.dt740_215.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim ret As System.String
                ret = Me.GetFieldString(Me(Me.dt740_215.DatVarColumn), Me.dt740_215.DatVarColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_215.DatVarColumn), Value, Me.dt740_215.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim ret As System.String
                ret = Me.GetFieldString(Me(Me.dt740_215.OraVarColumn), Me.dt740_215.OraVarColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_215.OraVarColumn), Value, Me.dt740_215.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim ret As System.String
                ret = Me.GetFieldString(Me(Me.dt740_215.FlagEditColumn), Me.dt740_215.FlagEditColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_215.FlagEditColumn), Value, Me.dt740_215.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim ret As System.String
                ret = Me.GetFieldString(Me(Me.dt740_215.ChiavePadreColumn), Me.dt740_215.ChiavePadreColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_215.ChiavePadreColumn), Value, Me.dt740_215.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property N1_E_ImpoIni() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoIniColumn), Me.dt740_215.N1_E_ImpoIniColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_ImpoIniColumn), Value, Me.dt740_215.N1_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoIniColumn), Me.dt740_215.N1_E_ImpoIniColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_E_ImpoFin() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoFinColumn), Me.dt740_215.N1_E_ImpoFinColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_ImpoFinColumn), Value, Me.dt740_215.N1_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoFinColumn), Me.dt740_215.N1_E_ImpoFinColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_Perc() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_PercColumn), Me.dt740_215.N1_PercColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_PercColumn), Value, Me.dt740_215.N1_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_PercColumn), Me.dt740_215.N1_PercColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_E_Imposta() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpostaColumn), Me.dt740_215.N1_E_ImpostaColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_ImpostaColumn), Value, Me.dt740_215.N1_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Imposta(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpostaColumn), Me.dt740_215.N1_E_ImpostaColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_ImpoIni() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoIniColumn), Me.dt740_215.N2_E_ImpoIniColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_ImpoIniColumn), Value, Me.dt740_215.N2_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoIniColumn), Me.dt740_215.N2_E_ImpoIniColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_ImpoFin() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoFinColumn), Me.dt740_215.N2_E_ImpoFinColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_ImpoFinColumn), Value, Me.dt740_215.N2_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoFinColumn), Me.dt740_215.N2_E_ImpoFinColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_Perc() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_PercColumn), Me.dt740_215.N2_PercColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_PercColumn), Value, Me.dt740_215.N2_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_PercColumn), Me.dt740_215.N2_PercColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_Imposta() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpostaColumn), Me.dt740_215.N2_E_ImpostaColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_ImpostaColumn), Value, Me.dt740_215.N2_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Imposta(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpostaColumn), Me.dt740_215.N2_E_ImpostaColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_ImpoIni() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoIniColumn), Me.dt740_215.N3_E_ImpoIniColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_ImpoIniColumn), Value, Me.dt740_215.N3_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoIniColumn), Me.dt740_215.N3_E_ImpoIniColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_ImpoFin() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoFinColumn), Me.dt740_215.N3_E_ImpoFinColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_ImpoFinColumn), Value, Me.dt740_215.N3_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoFinColumn), Me.dt740_215.N3_E_ImpoFinColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_Perc() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_PercColumn), Me.dt740_215.N3_PercColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_PercColumn), Value, Me.dt740_215.N3_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_PercColumn), Me.dt740_215.N3_PercColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_Imposta() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpostaColumn), Me.dt740_215.N3_E_ImpostaColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_ImpostaColumn), Value, Me.dt740_215.N3_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Imposta(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpostaColumn), Me.dt740_215.N3_E_ImpostaColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_E_ImpoIni_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoIni_OldColumn), Me.dt740_215.N1_E_ImpoIni_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_ImpoIni_OldColumn), Value, Me.dt740_215.N1_E_ImpoIni_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoIni_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoIni_OldColumn), Me.dt740_215.N1_E_ImpoIni_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_E_ImpoFin_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoFin_OldColumn), Me.dt740_215.N1_E_ImpoFin_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_ImpoFin_OldColumn), Value, Me.dt740_215.N1_E_ImpoFin_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoFin_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_ImpoFin_OldColumn), Me.dt740_215.N1_E_ImpoFin_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_Perc_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_Perc_OldColumn), Me.dt740_215.N1_Perc_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_Perc_OldColumn), Value, Me.dt740_215.N1_Perc_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Perc_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_Perc_OldColumn), Me.dt740_215.N1_Perc_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N1_E_Imposta_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_Imposta_OldColumn), Me.dt740_215.N1_E_Imposta_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N1_E_Imposta_OldColumn), Value, Me.dt740_215.N1_E_Imposta_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Imposta_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N1_E_Imposta_OldColumn), Me.dt740_215.N1_E_Imposta_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_ImpoIni_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoIni_OldColumn), Me.dt740_215.N2_E_ImpoIni_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_ImpoIni_OldColumn), Value, Me.dt740_215.N2_E_ImpoIni_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoIni_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoIni_OldColumn), Me.dt740_215.N2_E_ImpoIni_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_ImpoFin_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoFin_OldColumn), Me.dt740_215.N2_E_ImpoFin_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_ImpoFin_OldColumn), Value, Me.dt740_215.N2_E_ImpoFin_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoFin_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_ImpoFin_OldColumn), Me.dt740_215.N2_E_ImpoFin_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_Perc_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_Perc_OldColumn), Me.dt740_215.N2_Perc_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_Perc_OldColumn), Value, Me.dt740_215.N2_Perc_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_Perc_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_Perc_OldColumn), Me.dt740_215.N2_Perc_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N2_E_Imposta_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_Imposta_OldColumn), Me.dt740_215.N2_E_Imposta_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N2_E_Imposta_OldColumn), Value, Me.dt740_215.N2_E_Imposta_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Imposta_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N2_E_Imposta_OldColumn), Me.dt740_215.N2_E_Imposta_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_ImpoIni_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoIni_OldColumn), Me.dt740_215.N3_E_ImpoIni_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_ImpoIni_OldColumn), Value, Me.dt740_215.N3_E_ImpoIni_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoIni_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoIni_OldColumn), Me.dt740_215.N3_E_ImpoIni_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_ImpoFin_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoFin_OldColumn), Me.dt740_215.N3_E_ImpoFin_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_ImpoFin_OldColumn), Value, Me.dt740_215.N3_E_ImpoFin_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoFin_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_ImpoFin_OldColumn), Me.dt740_215.N3_E_ImpoFin_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_Perc_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_Perc_OldColumn), Me.dt740_215.N3_Perc_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_Perc_OldColumn), Value, Me.dt740_215.N3_Perc_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Perc_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_Perc_OldColumn), Me.dt740_215.N3_Perc_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N3_E_Imposta_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_Imposta_OldColumn), Me.dt740_215.N3_E_Imposta_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N3_E_Imposta_OldColumn), Value, Me.dt740_215.N3_E_Imposta_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Imposta_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N3_E_Imposta_OldColumn), Me.dt740_215.N3_E_Imposta_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N4_E_ImpoIni_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_ImpoIni_OldColumn), Me.dt740_215.N4_E_ImpoIni_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N4_E_ImpoIni_OldColumn), Value, Me.dt740_215.N4_E_ImpoIni_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_ImpoIni_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_ImpoIni_OldColumn), Me.dt740_215.N4_E_ImpoIni_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N4_E_ImpoFin_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_ImpoFin_OldColumn), Me.dt740_215.N4_E_ImpoFin_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N4_E_ImpoFin_OldColumn), Value, Me.dt740_215.N4_E_ImpoFin_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_ImpoFin_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_ImpoFin_OldColumn), Me.dt740_215.N4_E_ImpoFin_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N4_Perc_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_Perc_OldColumn), Me.dt740_215.N4_Perc_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N4_Perc_OldColumn), Value, Me.dt740_215.N4_Perc_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Perc_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_Perc_OldColumn), Me.dt740_215.N4_Perc_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property N4_E_Imposta_Old() As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_Imposta_OldColumn), Me.dt740_215.N4_E_Imposta_OldColumn.ColumnName, False)
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_215.N4_E_Imposta_OldColumn), Value, Me.dt740_215.N4_E_Imposta_OldColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Imposta_Old(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As System.Decimal
                ret = Me.GetFieldDec(Me(Me.dt740_215.N4_E_Imposta_OldColumn), Me.dt740_215.N4_E_Imposta_OldColumn.ColumnName, bolNegative)
                Return ret
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim ret As System.Int32
                ret = Me.GetFieldInt(Me(Me.dt740_215.Sys_IdentityColumn), Me.dt740_215.Sys_IdentityColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_215.Sys_IdentityColumn), Value, Me.dt740_215.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

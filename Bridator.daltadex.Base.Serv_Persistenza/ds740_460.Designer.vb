Option Strict Off
Option Explicit On

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_460
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_460 As _740_460DataTable

    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_460")) Is Nothing) Then
                Me.Tables.Add(New _740_460DataTable(ds.Tables("740_460")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If

        MyBase.GetSerializationData(info, context)

    End Sub
    '''<summary>
    ''' Assegna le variabili di lavoro 
    '''</summary>
    Friend Sub InitVars()
        dt740_460 = CType(Me.Tables("740_460"), _740_460DataTable)
        If Not (dt740_460 Is Nothing) Then
            dt740_460.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_460"

        Me.EnforceConstraints = True

        dt740_460 = New _740_460DataTable
        Me.Tables.Add(dt740_460)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next

        Return Nothing

    End Function

    Public ReadOnly Property _740_460() As _740_460DataTable
        Get
            Return dt740_460
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_460 = CType(MyBase.Clone, ds740_460)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_460DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCodCaf As System.Data.DataColumn
        Private dcCodFisCaf As System.Data.DataColumn
        Private dcCognomeFor As System.Data.DataColumn
        Private dcNomeFor As System.Data.DataColumn
        Private dcNomeCaf As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_460")
            Call InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Assegna le variabili di lavoro e di controllo per ogni colonna
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodCaf = Me.Columns("CodCaf")
            dcCodFisCaf = Me.Columns("CodFisCaf")
            dcCognomeFor = Me.Columns("CognomeFor")
            dcNomeFor = Me.Columns("NomeFor")
            dcNomeCaf = Me.Columns("NomeCaf")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCodCaf = New System.Data.DataColumn("CodCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCaf.MaxLength = 3
            MyBase.Columns.Add(dcCodCaf)
            dcCodFisCaf = New System.Data.DataColumn("CodFisCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisCaf.MaxLength = 16
            MyBase.Columns.Add(dcCodFisCaf)
            dcCognomeFor = New System.Data.DataColumn("CognomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognomeFor.MaxLength = 24
            MyBase.Columns.Add(dcCognomeFor)
            dcNomeFor = New System.Data.DataColumn("NomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFor.MaxLength = 20
            MyBase.Columns.Add(dcNomeFor)
            dcNomeCaf = New System.Data.DataColumn("NomeCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeCaf.MaxLength = 40
            MyBase.Columns.Add(dcNomeCaf)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_460", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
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

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodCafColumn() As System.Data.DataColumn
            Get
                Return dcCodCaf
            End Get
        End Property

        Public ReadOnly Property CodFisCafColumn() As System.Data.DataColumn
            Get
                Return dcCodFisCaf
            End Get
        End Property

        Public ReadOnly Property CognomeForColumn() As System.Data.DataColumn
            Get
                Return dcCognomeFor
            End Get
        End Property

        Public ReadOnly Property NomeForColumn() As System.Data.DataColumn
            Get
                Return dcNomeFor
            End Get
        End Property

        Public ReadOnly Property NomeCafColumn() As System.Data.DataColumn
            Get
                Return dcNomeCaf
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
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_460Row
            Get
                Return CType(MyBase.Rows(index), _740_460Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_460DataTable = CType(MyBase.Clone, _740_460DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_460Row() As _740_460Row
            Return CType(MyBase.NewRow, _740_460Row)
        End Function

        Public Sub Remove_740_460Row(ByVal row As _740_460Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_460Row(ByVal row As _740_460Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_460Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_460Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_460Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_460Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_460Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_460 As _740_460DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt740_460 = CType(MyBase.Table, _740_460DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_460.FLAGColumn), dt740_460.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.FLAGColumn), Value, dt740_460.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_460.DatVarColumn), dt740_460.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.DatVarColumn), Value, dt740_460.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_460.OraVarColumn), dt740_460.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.OraVarColumn), Value, dt740_460.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_460.FlagEditColumn), dt740_460.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.FlagEditColumn), Value, dt740_460.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_460.ChiavePadreColumn), dt740_460.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.ChiavePadreColumn), Value, dt740_460.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_460.ChiaveCustomColumn), dt740_460.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.ChiaveCustomColumn), Value, dt740_460.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodCaf() As String
            Get
                Return GetFieldString(Me(dt740_460.CodCafColumn), dt740_460.CodCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.CodCafColumn), Value, dt740_460.CodCafColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisCaf() As String
            Get
                Return GetFieldString(Me(dt740_460.CodFisCafColumn), dt740_460.CodFisCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.CodFisCafColumn), Value, dt740_460.CodFisCafColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeFor() As String
            Get
                Return GetFieldString(Me(dt740_460.CognomeForColumn), dt740_460.CognomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.CognomeForColumn), Value, dt740_460.CognomeForColumn.ColumnName)
            End Set
        End Property

        Public Property NomeFor() As String
            Get
                Return GetFieldString(Me(dt740_460.NomeForColumn), dt740_460.NomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.NomeForColumn), Value, dt740_460.NomeForColumn.ColumnName)
            End Set
        End Property

        Public Property NomeCaf() As String
            Get
                Return GetFieldString(Me(dt740_460.NomeCafColumn), dt740_460.NomeCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.NomeCafColumn), Value, dt740_460.NomeCafColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_460.Sys_NumArcColumn), dt740_460.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_460.Sys_NumArcColumn), Value, dt740_460.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_460.Sys_IdentityColumn), dt740_460.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_460.Sys_IdentityColumn), Value, dt740_460.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_460.Sys_NumDicColumn), dt740_460.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_460.Sys_NumDicColumn), Value, dt740_460.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


End Class

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_397
    Inherits DataSetBase

    Private dt740_397 As _740_397DataTable

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_397") Is Nothing) Then Tables.Add(New _740_397DataTable(ds.Tables("740_397")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_397 = CType(Tables("740_397"), _740_397DataTable)

        If Not (dt740_397 Is Nothing) Then dt740_397.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_397"
        Me.EnforceConstraints = True
        dt740_397 = New _740_397DataTable()
        Tables.Add(dt740_397)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim t As System.Data.DataTable

        For Each t In Me.Tables
            If Object.Equals(t.GetType, objtype) Then
                Return t
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_397() As _740_397DataTable
        Get
            Return dt740_397
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim clone1 As ds740_397 = CType(MyBase.Clone, ds740_397)
        clone1.InitVars()
        Return clone1
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_397DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiavePadreMov As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcDenomDip As System.Data.DataColumn
        Private dcDatPart As System.Data.DataColumn
        Private dcDatArr As System.Data.DataColumn
        Private dcNumGG As System.Data.DataColumn
        Private dcEstremiDoc As System.Data.DataColumn
        Private dcDenomCli As System.Data.DataColumn
        Private dcCodComDest As System.Data.DataColumn
        Private dcComDest As System.Data.DataColumn
        Private dcProDest As System.Data.DataColumn
        Private dcCapDest As System.Data.DataColumn
        Private dcIndDest As System.Data.DataColumn
        Private dcTipo As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_397")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcDenomDip = MyBase.Columns("DenomDip")
            dcDatPart = MyBase.Columns("DatPart")
            dcDatArr = MyBase.Columns("DatArr")
            dcNumGG = MyBase.Columns("NumGG")
            dcEstremiDoc = MyBase.Columns("EstremiDoc")
            dcDenomCli = MyBase.Columns("DenomCli")
            dcCodComDest = MyBase.Columns("CodComDest")
            dcComDest = MyBase.Columns("ComDest")
            dcProDest = MyBase.Columns("ProDest")
            dcCapDest = MyBase.Columns("CapDest")
            dcIndDest = MyBase.Columns("IndDest")
            dcTipo = MyBase.Columns("Tipo")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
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

            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcDenomDip = New System.Data.DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomDip.MaxLength = 60
            dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDenomDip)

            dcDatPart = New System.Data.DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPart.MaxLength = 8
            MyBase.Columns.Add(dcDatPart)

            dcDatArr = New System.Data.DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatArr.MaxLength = 8
            MyBase.Columns.Add(dcDatArr)

            dcNumGG = New System.Data.DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumGG)

            dcEstremiDoc = New System.Data.DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(dcEstremiDoc)

            dcDenomCli = New System.Data.DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomCli.MaxLength = 60
            MyBase.Columns.Add(dcDenomCli)

            dcCodComDest = New System.Data.DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(dcCodComDest)

            dcComDest = New System.Data.DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDest.MaxLength = 28
            MyBase.Columns.Add(dcComDest)

            dcProDest = New System.Data.DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDest.MaxLength = 2
            MyBase.Columns.Add(dcProDest)

            dcCapDest = New System.Data.DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDest.MaxLength = 5
            MyBase.Columns.Add(dcCapDest)

            dcIndDest = New System.Data.DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDest.MaxLength = 30
            MyBase.Columns.Add(dcIndDest)

            dcTipo = New System.Data.DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipo)

            dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)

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


            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_397", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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

        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property DenomDipColumn() As System.Data.DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property

        Public ReadOnly Property DatPartColumn() As System.Data.DataColumn
            Get
                Return dcDatPart
            End Get
        End Property

        Public ReadOnly Property DatArrColumn() As System.Data.DataColumn
            Get
                Return dcDatArr
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As System.Data.DataColumn
            Get
                Return dcNumGG
            End Get
        End Property

        Public ReadOnly Property EstremiDocColumn() As System.Data.DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property

        Public ReadOnly Property DenomCliColumn() As System.Data.DataColumn
            Get
                Return dcDenomCli
            End Get
        End Property

        Public ReadOnly Property CodComDestColumn() As System.Data.DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property

        Public ReadOnly Property ComDestColumn() As System.Data.DataColumn
            Get
                Return dcComDest
            End Get
        End Property

        Public ReadOnly Property ProDestColumn() As System.Data.DataColumn
            Get
                Return dcProDest
            End Get
        End Property

        Public ReadOnly Property CapDestColumn() As System.Data.DataColumn
            Get
                Return dcCapDest
            End Get
        End Property

        Public ReadOnly Property IndDestColumn() As System.Data.DataColumn
            Get
                Return dcIndDest
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As System.Data.DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcProvenienza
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_397Row
            Get
                Return CType(MyBase.Rows(index), _740_397Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim clone1 As _740_397DataTable = CType(MyBase.Clone, _740_397DataTable)
            clone1.InitVars()
            Return clone1
        End Function

        Public Function New_740_397Row() As _740_397Row
            Return CType(MyBase.NewRow, _740_397Row)
        End Function

        Public Sub Remove_740_397Row(ByVal row As _740_397Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_397Row(ByVal row As _740_397Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_397Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_397Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_397Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_397Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_397Row
        Inherits DataRowBase

        Private dt740_397 As _740_397DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt740_397 = CType(Me.Table, _740_397DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.FLAGColumn), dt740_397.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.FLAGColumn), value, dt740_397.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.DatVarColumn), dt740_397.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.DatVarColumn), value, dt740_397.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.OraVarColumn), dt740_397.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.OraVarColumn), value, dt740_397.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.FlagEditColumn), dt740_397.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.FlagEditColumn), value, dt740_397.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ChiavePadreDicColumn), dt740_397.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ChiavePadreDicColumn), value, dt740_397.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ChiavePadreCustomColumn), dt740_397.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ChiavePadreCustomColumn), value, dt740_397.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ChiavePadreMovColumn), dt740_397.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ChiavePadreMovColumn), value, dt740_397.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ChiaveCustomColumn), dt740_397.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ChiaveCustomColumn), value, dt740_397.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ChiaveMovColumn), dt740_397.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ChiaveMovColumn), value, dt740_397.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt740_397.CalcoloColumn), dt740_397.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_397", value.ToString))
                Else
                    SetField(Me.Item(dt740_397.CalcoloColumn), value, dt740_397.CalcoloColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property DenomDip() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.DenomDipColumn), dt740_397.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.DenomDipColumn), value, dt740_397.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property DatPart() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.DatPartColumn), dt740_397.DatPartColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.DatPartColumn), value, dt740_397.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.DatArrColumn), dt740_397.DatArrColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.DatArrColumn), value, dt740_397.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt740_397.NumGGColumn), dt740_397.NumGGColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me.Item(dt740_397.NumGGColumn), value, dt740_397.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.EstremiDocColumn), dt740_397.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.EstremiDocColumn), value, dt740_397.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property DenomCli() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.DenomCliColumn), dt740_397.DenomCliColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.DenomCliColumn), value, dt740_397.DenomCliColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.CodComDestColumn), dt740_397.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.CodComDestColumn), value, dt740_397.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ComDestColumn), dt740_397.ComDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ComDestColumn), value, dt740_397.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.ProDestColumn), dt740_397.ProDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.ProDestColumn), value, dt740_397.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.CapDestColumn), dt740_397.CapDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.CapDestColumn), value, dt740_397.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.IndDestColumn), dt740_397.IndDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.IndDestColumn), value, dt740_397.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt740_397.TipoColumn), dt740_397.TipoColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_397", value.ToString))
                Else
                    SetField(Me.Item(dt740_397.TipoColumn), value, dt740_397.TipoColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt740_397.ProvenienzaColumn), dt740_397.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me.Item(dt740_397.ProvenienzaColumn), value, dt740_397.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me.Item(dt740_397.Sys_NumArcColumn), dt740_397.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt740_397.Sys_NumArcColumn), value, dt740_397.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me.Item(dt740_397.Sys_IdentityColumn), dt740_397.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me.Item(dt740_397.Sys_IdentityColumn), value, dt740_397.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me.Item(dt740_397.Sys_NumDicColumn), dt740_397.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me.Item(dt740_397.Sys_NumDicColumn), value, dt740_397.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class

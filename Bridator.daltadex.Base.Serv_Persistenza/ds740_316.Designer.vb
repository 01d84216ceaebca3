Option Strict Off
Option Explicit On


<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_316
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Private dt740_316 As _740_316DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If strSchema Is Nothing = False Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If ds.Tables("740_316") Is Nothing = False Then
                MyBase.Tables.Add(New _740_316DataTable(ds.Tables("740_316")))
            End If

            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, Data.MissingSchemaAction.Add)

            InitVars()

        Else
            InitClass()
        End If

        MyBase.GetSerializationData(info, context)

    End Sub


    Friend Sub InitVars()
        Me.dt740_316 = MyBase.Tables("740_316")
        If (Me.dt740_316 Is Nothing = False) Then
            Me.dt740_316.InitVars()
        End If
    End Sub

    Private Sub InitClass()

        MyBase.DataSetName = "ds740_316"
        MyBase.EnforceConstraints = True

        dt740_316 = New _740_316DataTable()
        MyBase.Tables.Add(dt740_316)
    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal ObjType As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim Table As System.Data.DataTable

        For Each Table In MyBase.Tables
            If Table.GetType Is ObjType Then
                Return Table
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_316() As _740_316DataTable
        Get
            Return dt740_316
        End Get
    End Property

    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds740_316 = CType(MyBase.Clone, ds740_316)
        cln.InitVars()
        Return cln
    End Function

     <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _740_316DataTable
         Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
         Implements System.Collections.IEnumerable

         Private dcFLAG As System.Data.DataColumn
         Private dcDatVar As System.Data.DataColumn
         Private dcOraVar As System.Data.DataColumn
         Private dcFlagEdit As System.Data.DataColumn
         Private dcChiavePadreDic As System.Data.DataColumn
         Private dcChiavePadreCustom As System.Data.DataColumn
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
             MyBase.New("740_316")
             InitClass()
             MyBase.NomeDatabase = "TELROTRO-2025"
             MyBase.YearForDbUnico = "2025"
             MyBase.Schema = ""
             MyBase.OrdineAggiornamento = 0
             MyBase.ProgramNs = "daltadex"
         End Sub
         Friend Sub New(ByVal table As System.Data.DataTable)
             MyBase.New(table.TableName)
             MyBase.NomeDatabase = "TELROTRO-2025"
             MyBase.YearForDbUnico = "2025"
             MyBase.Schema = ""
             MyBase.OrdineAggiornamento = 0
             MyBase.ProgramNs = "daltadex"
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
             Me.dcDenomCli = MyBase.Columns("DenomCli")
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
             Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcChiavePadreDic.MaxLength = 4
             Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
             MyBase.Columns.Add(Me.dcChiavePadreDic)
             Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcChiavePadreCustom.MaxLength = 3
             Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
             MyBase.Columns.Add(Me.dcChiavePadreCustom)
             Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcChiaveCustom.MaxLength = 3
             Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
             MyBase.Columns.Add(Me.dcChiaveCustom)
             Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcChiaveMov.MaxLength = 4
             Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
             MyBase.Columns.Add(Me.dcChiaveMov)
             Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
             MyBase.Columns.Add(Me.dcCalcolo)
             Me.dcDenomDip = New System.Data.DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcDenomDip.MaxLength = 60
             Me.dcDenomDip.ExtendedProperties.Add("PK", True)
             MyBase.Columns.Add(Me.dcDenomDip)
             Me.dcDatPart = New System.Data.DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcDatPart.MaxLength = 8
             MyBase.Columns.Add(Me.dcDatPart)
             Me.dcDatArr = New System.Data.DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcDatArr.MaxLength = 8
             MyBase.Columns.Add(Me.dcDatArr)
             Me.dcNumGG = New System.Data.DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
             MyBase.Columns.Add(Me.dcNumGG)
             Me.dcEstremiDoc = New System.Data.DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcEstremiDoc.MaxLength = 10
             MyBase.Columns.Add(Me.dcEstremiDoc)
             Me.dcDenomCli = New System.Data.DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcDenomCli.MaxLength = 60
             MyBase.Columns.Add(Me.dcDenomCli)
             Me.dcCodComDest = New System.Data.DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcCodComDest.MaxLength = 4
             MyBase.Columns.Add(Me.dcCodComDest)
             Me.dcComDest = New System.Data.DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcComDest.MaxLength = 28
             MyBase.Columns.Add(Me.dcComDest)
             Me.dcProDest = New System.Data.DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcProDest.MaxLength = 2
             MyBase.Columns.Add(Me.dcProDest)
             Me.dcCapDest = New System.Data.DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcCapDest.MaxLength = 5
             MyBase.Columns.Add(Me.dcCapDest)
             Me.dcIndDest = New System.Data.DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcIndDest.MaxLength = 30
             MyBase.Columns.Add(Me.dcIndDest)
             Me.dcTipo = New System.Data.DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
             MyBase.Columns.Add(Me.dcTipo)
             Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
             MyBase.Columns.Add(Me.dcProvenienza)
             Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
             Me.dcSys_NumArc.MaxLength = 3
             MyBase.Columns.Add(Me.dcSys_NumArc)
             Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
             Me.dcSys_Identity.AllowDBNull = False
             Me.dcSys_Identity.AutoIncrement = True
             Me.dcSys_Identity.AutoIncrementSeed = 1
             Me.dcSys_Identity.AutoIncrementStep = 1
             MyBase.Columns.Add(Me.dcSys_Identity)
             Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
             Me.dcSys_NumDic.AllowDBNull = False
             MyBase.Columns.Add(Me.dcSys_NumDic)
             Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_316", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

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

         Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
             Get
                 Return Me.dcChiavePadreDic
             End Get
         End Property

         Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
             Get
                 Return Me.dcChiavePadreCustom
             End Get
         End Property

         Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
             Get
                 Return Me.dcChiaveCustom
             End Get
         End Property

         Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
             Get
                 Return Me.dcChiaveMov
             End Get
         End Property

         Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
             Get
                 Return Me.dcCalcolo
             End Get
         End Property

         Public ReadOnly Property DenomDipColumn() As System.Data.DataColumn
             Get
                 Return Me.dcDenomDip
             End Get
         End Property

         Public ReadOnly Property DatPartColumn() As System.Data.DataColumn
             Get
                 Return Me.dcDatPart
             End Get
         End Property

         Public ReadOnly Property DatArrColumn() As System.Data.DataColumn
             Get
                 Return Me.dcDatArr
             End Get
         End Property

         Public ReadOnly Property NumGGColumn() As System.Data.DataColumn
             Get
                 Return Me.dcNumGG
             End Get
         End Property

         Public ReadOnly Property EstremiDocColumn() As System.Data.DataColumn
             Get
                 Return Me.dcEstremiDoc
             End Get
         End Property

         Public ReadOnly Property DenomCliColumn() As System.Data.DataColumn
             Get
                 Return Me.dcDenomCli
             End Get
         End Property

         Public ReadOnly Property CodComDestColumn() As System.Data.DataColumn
             Get
                 Return Me.dcCodComDest
             End Get
         End Property

         Public ReadOnly Property ComDestColumn() As System.Data.DataColumn
             Get
                 Return Me.dcComDest
             End Get
         End Property

         Public ReadOnly Property ProDestColumn() As System.Data.DataColumn
             Get
                 Return Me.dcProDest
             End Get
         End Property

         Public ReadOnly Property CapDestColumn() As System.Data.DataColumn
             Get
                 Return Me.dcCapDest
             End Get
         End Property

         Public ReadOnly Property IndDestColumn() As System.Data.DataColumn
             Get
                 Return Me.dcIndDest
             End Get
         End Property

         Public ReadOnly Property TipoColumn() As System.Data.DataColumn
             Get
                 Return Me.dcTipo
             End Get
         End Property

         Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
             Get
                 Return Me.dcProvenienza
             End Get
         End Property

         Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
             Get
                 Return Me.dcSys_NumArc
             End Get
         End Property

         Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
             Get
                 Return Me.dcSys_Identity
             End Get
         End Property

         Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
             Get
                 Return Me.dcSys_NumDic
             End Get
         End Property

         Public ReadOnly Property Count() As Integer
             Get
                 Return MyBase.Rows.Count
             End Get
         End Property

         Public Default ReadOnly Property Item(ByVal index As Integer) As _740_316Row
             Get
                 Return CType(MyBase.Rows(index), _740_316Row)
             End Get
         End Property

         Public Overrides Function Clone() As System.Data.DataTable
             Dim cln As _740_316DataTable = CType(MyBase.Clone, _740_316DataTable)
             cln.InitVars()
             Return cln
         End Function

         Public Function New_740_316Row() As _740_316Row
             Return CType(MyBase.NewRow, _740_316Row)
         End Function
         Public Sub Remove_740_316Row(ByVal row As _740_316Row)
             MyBase.Rows.Remove(row)
         End Sub
         Public Sub Add_740_316Row(ByVal row As _740_316Row)
             MyBase.Rows.Add(row)
         End Sub
         Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
             Return MyBase.Rows.GetEnumerator()
         End Function

         Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
             Return New _740_316Row(builder)
         End Function

         Protected Overrides Function GetRowType() As System.Type
             Return GetType(_740_316Row)
         End Function

         Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_316Row
             Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_316Row)
         End Function

     End Class

     <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _740_316Row
         Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
         Private dt740_316 As _740_316DataTable

         Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
             MyBase.New(rb)
             Me.dt740_316 = CType(MyBase.Table, _740_316DataTable)
         End Sub


         Public Property FLAG() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.FLAGColumn), Me.dt740_316.FLAGColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.FLAGColumn), Value, Me.dt740_316.FLAGColumn.ColumnName)
             End Set
         End Property


         Public Property DatVar() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.DatVarColumn), Me.dt740_316.DatVarColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.DatVarColumn), Value, Me.dt740_316.DatVarColumn.ColumnName)
             End Set
         End Property


         Public Property OraVar() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.OraVarColumn), Me.dt740_316.OraVarColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.OraVarColumn), Value, Me.dt740_316.OraVarColumn.ColumnName)
             End Set
         End Property


         Public Property FlagEdit() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.FlagEditColumn), Me.dt740_316.FlagEditColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.FlagEditColumn), Value, Me.dt740_316.FlagEditColumn.ColumnName)
             End Set
         End Property


         Public Property ChiavePadreDic() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ChiavePadreDicColumn), Me.dt740_316.ChiavePadreDicColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ChiavePadreDicColumn), Value, Me.dt740_316.ChiavePadreDicColumn.ColumnName)
             End Set
         End Property


         Public Property ChiavePadreCustom() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ChiavePadreCustomColumn), Me.dt740_316.ChiavePadreCustomColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ChiavePadreCustomColumn), Value, Me.dt740_316.ChiavePadreCustomColumn.ColumnName)
             End Set
         End Property


         Public Property ChiaveCustom() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ChiaveCustomColumn), Me.dt740_316.ChiaveCustomColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ChiaveCustomColumn), Value, Me.dt740_316.ChiaveCustomColumn.ColumnName)
             End Set
         End Property


         Public Property ChiaveMov() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ChiaveMovColumn), Me.dt740_316.ChiaveMovColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ChiaveMovColumn), Value, Me.dt740_316.ChiaveMovColumn.ColumnName)
             End Set
         End Property


         Public Property Calcolo() As Int16
             Get
                 Return GetFieldShort(Me(Me.dt740_316.CalcoloColumn), Me.dt740_316.CalcoloColumn.ColumnName)
             End Get
             Set(ByVal Value As Int16)
                 If Not "0|1".Contains(Value.ToString) Then
                     MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_316", Value.ToString))
                     Exit Property
                 End If
                 SetField(Me(Me.dt740_316.CalcoloColumn), Value, Me.dt740_316.CalcoloColumn.ColumnName)
             End Set
         End Property


         Public Property DenomDip() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.DenomDipColumn), Me.dt740_316.DenomDipColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.DenomDipColumn), Value, Me.dt740_316.DenomDipColumn.ColumnName)
             End Set
         End Property


         Public Property DatPart() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.DatPartColumn), Me.dt740_316.DatPartColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.DatPartColumn), Value, Me.dt740_316.DatPartColumn.ColumnName)
             End Set
         End Property


         Public Property DatArr() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.DatArrColumn), Me.dt740_316.DatArrColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.DatArrColumn), Value, Me.dt740_316.DatArrColumn.ColumnName)
             End Set
         End Property


         Public Property NumGG() As Int16
             Get
                 Return GetFieldShort(Me(Me.dt740_316.NumGGColumn), Me.dt740_316.NumGGColumn.ColumnName)
             End Get
             Set(ByVal Value As Int16)
                 SetField(Me(Me.dt740_316.NumGGColumn), Value, Me.dt740_316.NumGGColumn.ColumnName)
             End Set
         End Property


         Public Property EstremiDoc() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.EstremiDocColumn), Me.dt740_316.EstremiDocColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.EstremiDocColumn), Value, Me.dt740_316.EstremiDocColumn.ColumnName)
             End Set
         End Property


         Public Property DenomCli() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.DenomCliColumn), Me.dt740_316.DenomCliColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.DenomCliColumn), Value, Me.dt740_316.DenomCliColumn.ColumnName)
             End Set
         End Property


         Public Property CodComDest() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.CodComDestColumn), Me.dt740_316.CodComDestColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.CodComDestColumn), Value, Me.dt740_316.CodComDestColumn.ColumnName)
             End Set
         End Property


         Public Property ComDest() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ComDestColumn), Me.dt740_316.ComDestColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ComDestColumn), Value, Me.dt740_316.ComDestColumn.ColumnName)
             End Set
         End Property


         Public Property ProDest() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.ProDestColumn), Me.dt740_316.ProDestColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.ProDestColumn), Value, Me.dt740_316.ProDestColumn.ColumnName)
             End Set
         End Property


         Public Property CapDest() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.CapDestColumn), Me.dt740_316.CapDestColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.CapDestColumn), Value, Me.dt740_316.CapDestColumn.ColumnName)
             End Set
         End Property


         Public Property IndDest() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.IndDestColumn), Me.dt740_316.IndDestColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.IndDestColumn), Value, Me.dt740_316.IndDestColumn.ColumnName)
             End Set
         End Property


         Public Property Tipo() As Int16
             Get
                 Return GetFieldShort(Me(Me.dt740_316.TipoColumn), Me.dt740_316.TipoColumn.ColumnName)
             End Get
             Set(ByVal Value As Int16)
                 If Not "0|1|2".Contains(Value.ToString) Then
                     MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_316", Value.ToString))
                     Exit Property
                 End If
                 SetField(Me(Me.dt740_316.TipoColumn), Value, Me.dt740_316.TipoColumn.ColumnName)
             End Set
         End Property


         Public Property Provenienza() As Int16
             Get
                 Return GetFieldShort(Me(Me.dt740_316.ProvenienzaColumn), Me.dt740_316.ProvenienzaColumn.ColumnName)
             End Get
             Set(ByVal Value As Int16)
                 SetField(Me(Me.dt740_316.ProvenienzaColumn), Value, Me.dt740_316.ProvenienzaColumn.ColumnName)
             End Set
         End Property


         Public Property Sys_NumArc() As String
             Get
                 Return GetFieldString(Me(Me.dt740_316.Sys_NumArcColumn), Me.dt740_316.Sys_NumArcColumn.ColumnName)
             End Get
             Set(ByVal Value As String)
                 SetField(Me(Me.dt740_316.Sys_NumArcColumn), Value, Me.dt740_316.Sys_NumArcColumn.ColumnName)
             End Set
         End Property


         Public Property Sys_Identity() As Integer
             Get
                 Return GetFieldInt(Me(Me.dt740_316.Sys_IdentityColumn), Me.dt740_316.Sys_IdentityColumn.ColumnName)
             End Get
             Set(ByVal Value As Integer)
                 SetField(Me(Me.dt740_316.Sys_IdentityColumn), Value, Me.dt740_316.Sys_IdentityColumn.ColumnName)
             End Set
         End Property


         Public Property Sys_NumDic() As Integer
             Get
                 Return GetFieldInt(Me(Me.dt740_316.Sys_NumDicColumn), Me.dt740_316.Sys_NumDicColumn.ColumnName)
             End Get
             Set(ByVal Value As Integer)
                 SetField(Me(Me.dt740_316.Sys_NumDicColumn), Value, Me.dt740_316.Sys_NumDicColumn.ColumnName)
             End Set
         End Property

     End Class

 End Class

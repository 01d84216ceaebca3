Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_022
    Inherits DataSetBase

    Private dt740_022 As _740_022DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("740_022") Is Nothing) Then
                Tables.Add(New _740_022DataTable(ds.Tables("740_022")))
            End If

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        dt740_022 = CType(Tables("740_022"), _740_022DataTable)


        If Not dt740_022 Is Nothing Then
            dt740_022.InitVars()

        End If


    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_022"
        EnforceConstraints = True


        dt740_022 = New _740_022DataTable
        Tables.Add(dt740_022)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dtb As DataTable

        For Each dtb In Tables
            If Object.Equals(dtb.GetType, objtype) Then
                Return CType(dtb, DataTableBase)
            End If
        Next
        'Tabella non trovata!!!!
        Return Nothing

    End Function

    Public ReadOnly Property _740_022() As _740_022DataTable
        Get
            Return dt740_022
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_022 = CType(MyBase.Clone, ds740_022)
        cln.InitVars()

        Return cln

    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_022DataTable
        Inherits DataTableBase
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
        Private dcP51_NumImm As DataColumn
        Private dcP51_Condominio As DataColumn
        Private dcP51_CodCom As DataColumn
        Private dcP51_FlagLoc As DataColumn
        Private dcP51_TerUrb As DataColumn
        Private dcP51_UrbCom As DataColumn
        Private dcP51_Foglio As DataColumn
        Private dcP51_PartC1 As DataColumn
        Private dcP51_PartC2 As DataColumn
        Private dcP51_SubAlt As DataColumn
        Private dcP52_NumImm As DataColumn
        Private dcP52_Condominio As DataColumn
        Private dcP52_CodCom As DataColumn
        Private dcP52_FlagLoc As DataColumn
        Private dcP52_TerUrb As DataColumn
        Private dcP52_UrbCom As DataColumn
        Private dcP52_Foglio As DataColumn
        Private dcP52_PartC1 As DataColumn
        Private dcP52_PartC2 As DataColumn
        Private dcP52_SubAlt As DataColumn
        Private dcE54_NumImm As DataColumn
        Private dcE54_Condominio As DataColumn
        Private dcE54_ConData As DataColumn
        Private dcE54_ConSerie As DataColumn
        Private dcE54_ConNum As DataColumn
        Private dcE54_ConSottoNum As DataColumn
        Private dcE54_ConCodComUffReg As DataColumn
        Private dcE54_AccCodId As DataColumn
        Private dcE54_AccData As DataColumn
        Private dcE54_AccNum As DataColumn
        Private dcE54_AccCodPro As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_022")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()


            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcP51_NumImm = MyBase.Columns("P51_NumImm")
            dcP51_Condominio = MyBase.Columns("P51_Condominio")
            dcP51_CodCom = MyBase.Columns("P51_CodCom")
            dcP51_FlagLoc = MyBase.Columns("P51_FlagLoc")
            dcP51_TerUrb = MyBase.Columns("P51_TerUrb")
            dcP51_UrbCom = MyBase.Columns("P51_UrbCom")
            dcP51_Foglio = MyBase.Columns("P51_Foglio")
            dcP51_PartC1 = MyBase.Columns("P51_PartC1")
            dcP51_PartC2 = MyBase.Columns("P51_PartC2")
            dcP51_SubAlt = MyBase.Columns("P51_SubAlt")
            dcP52_NumImm = MyBase.Columns("P52_NumImm")
            dcP52_Condominio = MyBase.Columns("P52_Condominio")
            dcP52_CodCom = MyBase.Columns("P52_CodCom")
            dcP52_FlagLoc = MyBase.Columns("P52_FlagLoc")
            dcP52_TerUrb = MyBase.Columns("P52_TerUrb")
            dcP52_UrbCom = MyBase.Columns("P52_UrbCom")
            dcP52_Foglio = MyBase.Columns("P52_Foglio")
            dcP52_PartC1 = MyBase.Columns("P52_PartC1")
            dcP52_PartC2 = MyBase.Columns("P52_PartC2")
            dcP52_SubAlt = MyBase.Columns("P52_SubAlt")
            dcE54_NumImm = MyBase.Columns("E54_NumImm")
            dcE54_Condominio = MyBase.Columns("E54_Condominio")
            dcE54_ConData = MyBase.Columns("E54_ConData")
            dcE54_ConSerie = MyBase.Columns("E54_ConSerie")
            dcE54_ConNum = MyBase.Columns("E54_ConNum")
            dcE54_ConSottoNum = MyBase.Columns("E54_ConSottoNum")
            dcE54_ConCodComUffReg = MyBase.Columns("E54_ConCodComUffReg")
            dcE54_AccCodId = MyBase.Columns("E54_AccCodId")
            dcE54_AccData = MyBase.Columns("E54_AccData")
            dcE54_AccNum = MyBase.Columns("E54_AccNum")
            dcE54_AccCodPro = MyBase.Columns("E54_AccCodPro")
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

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcP51_NumImm = New DataColumn("P51_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP51_NumImm)

            dcP51_Condominio = New DataColumn("P51_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcP51_Condominio)

            dcP51_CodCom = New DataColumn("P51_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_CodCom.MaxLength = 4
            MyBase.Columns.Add(dcP51_CodCom)

            dcP51_FlagLoc = New DataColumn("P51_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcP51_FlagLoc)

            dcP51_TerUrb = New DataColumn("P51_TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP51_TerUrb)

            dcP51_UrbCom = New DataColumn("P51_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_UrbCom.MaxLength = 3
            MyBase.Columns.Add(dcP51_UrbCom)

            dcP51_Foglio = New DataColumn("P51_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcP51_Foglio)

            dcP51_PartC1 = New DataColumn("P51_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_PartC1.MaxLength = 5
            MyBase.Columns.Add(dcP51_PartC1)

            dcP51_PartC2 = New DataColumn("P51_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_PartC2.MaxLength = 4
            MyBase.Columns.Add(dcP51_PartC2)

            dcP51_SubAlt = New DataColumn("P51_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP51_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcP51_SubAlt)

            dcP52_NumImm = New DataColumn("P52_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP52_NumImm)

            dcP52_Condominio = New DataColumn("P52_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcP52_Condominio)

            dcP52_CodCom = New DataColumn("P52_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_CodCom.MaxLength = 4
            MyBase.Columns.Add(dcP52_CodCom)

            dcP52_FlagLoc = New DataColumn("P52_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcP52_FlagLoc)

            dcP52_TerUrb = New DataColumn("P52_TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP52_TerUrb)

            dcP52_UrbCom = New DataColumn("P52_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_UrbCom.MaxLength = 3
            MyBase.Columns.Add(dcP52_UrbCom)

            dcP52_Foglio = New DataColumn("P52_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcP52_Foglio)

            dcP52_PartC1 = New DataColumn("P52_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_PartC1.MaxLength = 5
            MyBase.Columns.Add(dcP52_PartC1)

            dcP52_PartC2 = New DataColumn("P52_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_PartC2.MaxLength = 4
            MyBase.Columns.Add(dcP52_PartC2)

            dcP52_SubAlt = New DataColumn("P52_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP52_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcP52_SubAlt)

            dcE54_NumImm = New DataColumn("E54_NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE54_NumImm)

            dcE54_Condominio = New DataColumn("E54_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcE54_Condominio)

            dcE54_ConData = New DataColumn("E54_ConData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConData.MaxLength = 8
            MyBase.Columns.Add(dcE54_ConData)

            dcE54_ConSerie = New DataColumn("E54_ConSerie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE54_ConSerie)

            dcE54_ConNum = New DataColumn("E54_ConNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConNum.MaxLength = 6
            MyBase.Columns.Add(dcE54_ConNum)

            dcE54_ConSottoNum = New DataColumn("E54_ConSottoNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConSottoNum.MaxLength = 3
            MyBase.Columns.Add(dcE54_ConSottoNum)

            dcE54_ConCodComUffReg = New DataColumn("E54_ConCodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_ConCodComUffReg.MaxLength = 4
            MyBase.Columns.Add(dcE54_ConCodComUffReg)

            dcE54_AccCodId = New DataColumn("E54_AccCodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccCodId.MaxLength = 17
            MyBase.Columns.Add(dcE54_AccCodId)

            dcE54_AccData = New DataColumn("E54_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccData.MaxLength = 8
            MyBase.Columns.Add(dcE54_AccData)

            dcE54_AccNum = New DataColumn("E54_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccNum.MaxLength = 9
            MyBase.Columns.Add(dcE54_AccNum)

            dcE54_AccCodPro = New DataColumn("E54_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcE54_AccCodPro.MaxLength = 2
            MyBase.Columns.Add(dcE54_AccCodPro)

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
            Constraints.Add(New UniqueConstraint("Uqc740_022", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property P51_NumImmColumn() As DataColumn
            Get
                Return dcP51_NumImm
            End Get
        End Property

        Public ReadOnly Property P51_CondominioColumn() As DataColumn
            Get
                Return dcP51_Condominio
            End Get
        End Property

        Public ReadOnly Property P51_CodComColumn() As DataColumn
            Get
                Return dcP51_CodCom
            End Get
        End Property

        Public ReadOnly Property P51_FlagLocColumn() As DataColumn
            Get
                Return dcP51_FlagLoc
            End Get
        End Property

        Public ReadOnly Property P51_TerUrbColumn() As DataColumn
            Get
                Return dcP51_TerUrb
            End Get
        End Property

        Public ReadOnly Property P51_UrbComColumn() As DataColumn
            Get
                Return dcP51_UrbCom
            End Get
        End Property

        Public ReadOnly Property P51_FoglioColumn() As DataColumn
            Get
                Return dcP51_Foglio
            End Get
        End Property

        Public ReadOnly Property P51_PartC1Column() As DataColumn
            Get
                Return dcP51_PartC1
            End Get
        End Property

        Public ReadOnly Property P51_PartC2Column() As DataColumn
            Get
                Return dcP51_PartC2
            End Get
        End Property

        Public ReadOnly Property P51_SubAltColumn() As DataColumn
            Get
                Return dcP51_SubAlt
            End Get
        End Property

        Public ReadOnly Property P52_NumImmColumn() As DataColumn
            Get
                Return dcP52_NumImm
            End Get
        End Property

        Public ReadOnly Property P52_CondominioColumn() As DataColumn
            Get
                Return dcP52_Condominio
            End Get
        End Property

        Public ReadOnly Property P52_CodComColumn() As DataColumn
            Get
                Return dcP52_CodCom
            End Get
        End Property

        Public ReadOnly Property P52_FlagLocColumn() As DataColumn
            Get
                Return dcP52_FlagLoc
            End Get
        End Property

        Public ReadOnly Property P52_TerUrbColumn() As DataColumn
            Get
                Return dcP52_TerUrb
            End Get
        End Property

        Public ReadOnly Property P52_UrbComColumn() As DataColumn
            Get
                Return dcP52_UrbCom
            End Get
        End Property

        Public ReadOnly Property P52_FoglioColumn() As DataColumn
            Get
                Return dcP52_Foglio
            End Get
        End Property

        Public ReadOnly Property P52_PartC1Column() As DataColumn
            Get
                Return dcP52_PartC1
            End Get
        End Property

        Public ReadOnly Property P52_PartC2Column() As DataColumn
            Get
                Return dcP52_PartC2
            End Get
        End Property

        Public ReadOnly Property P52_SubAltColumn() As DataColumn
            Get
                Return dcP52_SubAlt
            End Get
        End Property

        Public ReadOnly Property E54_NumImmColumn() As DataColumn
            Get
                Return dcE54_NumImm
            End Get
        End Property

        Public ReadOnly Property E54_CondominioColumn() As DataColumn
            Get
                Return dcE54_Condominio
            End Get
        End Property

        Public ReadOnly Property E54_ConDataColumn() As DataColumn
            Get
                Return dcE54_ConData
            End Get
        End Property

        Public ReadOnly Property E54_ConSerieColumn() As DataColumn
            Get
                Return dcE54_ConSerie
            End Get
        End Property

        Public ReadOnly Property E54_ConNumColumn() As DataColumn
            Get
                Return dcE54_ConNum
            End Get
        End Property

        Public ReadOnly Property E54_ConSottoNumColumn() As DataColumn
            Get
                Return dcE54_ConSottoNum
            End Get
        End Property

        Public ReadOnly Property E54_ConCodComUffRegColumn() As DataColumn
            Get
                Return dcE54_ConCodComUffReg
            End Get
        End Property

        Public ReadOnly Property E54_AccCodIdColumn() As DataColumn
            Get
                Return dcE54_AccCodId
            End Get
        End Property

        Public ReadOnly Property E54_AccDataColumn() As DataColumn
            Get
                Return dcE54_AccData
            End Get
        End Property

        Public ReadOnly Property E54_AccNumColumn() As DataColumn
            Get
                Return dcE54_AccNum
            End Get
        End Property

        Public ReadOnly Property E54_AccCodProColumn() As DataColumn
            Get
                Return dcE54_AccCodPro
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


        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_022Row
            Get
                Return CType(Rows(index), _740_022Row)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable
            Dim cln As _740_022DataTable = CType(MyBase.Clone, _740_022DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_740_022Row() As _740_022Row
            Return CType(Me.NewRow, _740_022Row)
        End Function

        Public Sub Remove_740_022Row(ByVal row As _740_022Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_022Row(ByVal row As _740_022Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_022Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_022Row)
        End Function

        Public Function FindByKey( _
                    ByVal ChiavePadreDic As String,  _
                    ByVal ChiavePadreCustom As String,  _
                    ByVal ChiaveCustom As String,  _
                    ByVal ChiaveMov As String,  _
                    ByVal Sys_NumArc As String) As _740_022Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_022Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_022Row
        Inherits DataRowBase

        Private dt740_022 As _740_022DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt740_022 = CType(Me.Table, _740_022DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.FLAGColumn), dt740_022.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.FLAGColumn), Value, dt740_022.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.DatVarColumn), dt740_022.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.DatVarColumn), Value, dt740_022.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.OraVarColumn), dt740_022.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.OraVarColumn), Value, dt740_022.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.FlagEditColumn), dt740_022.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.FlagEditColumn), Value, dt740_022.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.ChiavePadreDicColumn), dt740_022.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.ChiavePadreDicColumn), Value, dt740_022.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.ChiavePadreCustomColumn), dt740_022.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.ChiavePadreCustomColumn), Value, dt740_022.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.ChiaveCustomColumn), dt740_022.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.ChiaveCustomColumn), Value, dt740_022.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.ChiaveMovColumn), dt740_022.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.ChiaveMovColumn), Value, dt740_022.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.CalcoloColumn), dt740_022.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_022.CalcoloColumn), Value, dt740_022.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property P51_NumImm() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.P51_NumImmColumn), dt740_022.P51_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_022.P51_NumImmColumn), Value, dt740_022.P51_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property P51_Condominio() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_CondominioColumn), dt740_022.P51_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_CondominioColumn), Value, dt740_022.P51_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property P51_CodCom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_CodComColumn), dt740_022.P51_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_CodComColumn), Value, dt740_022.P51_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property P51_FlagLoc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_FlagLocColumn), dt740_022.P51_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_FlagLocColumn), Value, dt740_022.P51_FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property P51_TerUrb() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.P51_TerUrbColumn), dt740_022.P51_TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P51_TerUrb della tabella 740_022", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_022.P51_TerUrbColumn), Value, dt740_022.P51_TerUrbColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P51_UrbCom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_UrbComColumn), dt740_022.P51_UrbComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_UrbComColumn), Value, dt740_022.P51_UrbComColumn.ColumnName)
            End Set
        End Property

        Public Property P51_Foglio() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_FoglioColumn), dt740_022.P51_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_FoglioColumn), Value, dt740_022.P51_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property P51_PartC1() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_PartC1Column), dt740_022.P51_PartC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_PartC1Column), Value, dt740_022.P51_PartC1Column.ColumnName)
            End Set
        End Property

        Public Property P51_PartC2() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_PartC2Column), dt740_022.P51_PartC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_PartC2Column), Value, dt740_022.P51_PartC2Column.ColumnName)
            End Set
        End Property

        Public Property P51_SubAlt() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P51_SubAltColumn), dt740_022.P51_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P51_SubAltColumn), Value, dt740_022.P51_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property P52_NumImm() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.P52_NumImmColumn), dt740_022.P52_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_022.P52_NumImmColumn), Value, dt740_022.P52_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property P52_Condominio() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_CondominioColumn), dt740_022.P52_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_CondominioColumn), Value, dt740_022.P52_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property P52_CodCom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_CodComColumn), dt740_022.P52_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_CodComColumn), Value, dt740_022.P52_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property P52_FlagLoc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_FlagLocColumn), dt740_022.P52_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_FlagLocColumn), Value, dt740_022.P52_FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property P52_TerUrb() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.P52_TerUrbColumn), dt740_022.P52_TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P52_TerUrb della tabella 740_022", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_022.P52_TerUrbColumn), Value, dt740_022.P52_TerUrbColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P52_UrbCom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_UrbComColumn), dt740_022.P52_UrbComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_UrbComColumn), Value, dt740_022.P52_UrbComColumn.ColumnName)
            End Set
        End Property

        Public Property P52_Foglio() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_FoglioColumn), dt740_022.P52_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_FoglioColumn), Value, dt740_022.P52_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property P52_PartC1() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_PartC1Column), dt740_022.P52_PartC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_PartC1Column), Value, dt740_022.P52_PartC1Column.ColumnName)
            End Set
        End Property

        Public Property P52_PartC2() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_PartC2Column), dt740_022.P52_PartC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_PartC2Column), Value, dt740_022.P52_PartC2Column.ColumnName)
            End Set
        End Property

        Public Property P52_SubAlt() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.P52_SubAltColumn), dt740_022.P52_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.P52_SubAltColumn), Value, dt740_022.P52_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property E54_NumImm() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.E54_NumImmColumn), dt740_022.E54_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_022.E54_NumImmColumn), Value, dt740_022.E54_NumImmColumn.ColumnName)
            End Set
        End Property

        Public Property E54_Condominio() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_CondominioColumn), dt740_022.E54_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_CondominioColumn), Value, dt740_022.E54_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConData() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_ConDataColumn), dt740_022.E54_ConDataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_ConDataColumn), Value, dt740_022.E54_ConDataColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConSerie() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_022.E54_ConSerieColumn), dt740_022.E54_ConSerieColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna E54_ConSerie della tabella 740_022", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_022.E54_ConSerieColumn), Value, dt740_022.E54_ConSerieColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property E54_ConNum() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_ConNumColumn), dt740_022.E54_ConNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_ConNumColumn), Value, dt740_022.E54_ConNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConSottoNum() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_ConSottoNumColumn), dt740_022.E54_ConSottoNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_ConSottoNumColumn), Value, dt740_022.E54_ConSottoNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_ConCodComUffReg() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_ConCodComUffRegColumn), dt740_022.E54_ConCodComUffRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_ConCodComUffRegColumn), Value, dt740_022.E54_ConCodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccCodId() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_AccCodIdColumn), dt740_022.E54_AccCodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_AccCodIdColumn), Value, dt740_022.E54_AccCodIdColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccData() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_AccDataColumn), dt740_022.E54_AccDataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_AccDataColumn), Value, dt740_022.E54_AccDataColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccNum() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_AccNumColumn), dt740_022.E54_AccNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_AccNumColumn), Value, dt740_022.E54_AccNumColumn.ColumnName)
            End Set
        End Property

        Public Property E54_AccCodPro() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.E54_AccCodProColumn), dt740_022.E54_AccCodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.E54_AccCodProColumn), Value, dt740_022.E54_AccCodProColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_022.Sys_NumArcColumn), dt740_022.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_022.Sys_NumArcColumn), Value, dt740_022.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_022.Sys_IdentityColumn), dt740_022.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_022.Sys_IdentityColumn), Value, dt740_022.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_022.Sys_NumDicColumn), dt740_022.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_022.Sys_NumDicColumn), Value, dt740_022.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

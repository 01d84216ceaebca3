Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_408
   Inherits DataSetBase


   Private dt740_408 As _740_408DataTable


   Public Sub New()
      MyBase.New
      Me.InitClass
   End Sub


   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      MyBase.New()

      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If Not strSchema Is Nothing Then
         Dim ds As DataSet = New DataSet
         ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

         If Not ds.Tables("740_408") Is Nothing Then
            Me.Tables.Add(New _740_408DataTable(ds.Tables("740_408")))
         End If

         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints
         Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

         Me.InitVars()
      Else
         Me.InitClass()
      End If
      Me.GetSerializationData(info, context)
   End Sub


   Friend Sub InitVars()
      Me.dt740_408 = CType(Me.Tables("740_408"),_740_408DataTable)
      If Not Me.dt740_408 Is Nothing Then
         Me.dt740_408.InitVars
      End If
   End Sub


   Private Sub InitClass()
      Me.DataSetName = "ds740_408"

      Me.EnforceConstraints = True

      Me.dt740_408 = New _740_408DataTable
      Me.Tables.Add(Me.dt740_408)

   End Sub


   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function
   
   
   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function


   Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
      Dim dt As DataTable
      For Each dt In tables
         If Equals(dt.GetType, objtype) Then
            Return CType(dt, DataTableBase)
         End If
      Next
      Return Nothing
   End Function


   Public ReadOnly Property _740_408() As _740_408DataTable
      Get
         Return Me.dt740_408
      End Get
   End Property


   Public Overrides Function Clone() As DataSet
      Dim ds As ds740_408

      ds = CType(MyBase.Clone(), ds740_408)
      ds.InitVars()

      Return ds
   End Function

   
   
   '''<summary>
   '''Represents the strongly named DataTable class.
   '''</summary>
   <System.Diagnostics.DebuggerStepThrough()>  _
   Public Class _740_408DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveFiglioCustom As DataColumn
      Private dcChiaveFiglioMov As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcChiaveMov As DataColumn
      Private dcDataIni As DataColumn
      Private dcDataFin As DataColumn
      Private dcCodReg As DataColumn
      Private dcObbiettivo As DataColumn
      Private dcTipologiaCosti As DataColumn
      Private dcCostiAgev As DataColumn
      Private dcIntAiuto As DataColumn
      Private dcImpAiutoSpet As DataColumn
      Private dcCodRegBase As DataColumn
      Private dcQuadro As DataColumn
      Private dcTipoNorma As DataColumn
      Private dcAnno As DataColumn
      Private dcNumero As DataColumn
      Private dcArticolo As DataColumn
      Private dcEstensione As DataColumn
      Private dcComma_Num As DataColumn
      Private dcComma_Est As DataColumn
      Private dcComma_Let As DataColumn
      Private dcCodAtt As DataColumn
      Private dcSettore As DataColumn
      Private dcTipoSIEG As DataColumn
      Private dcCodCar As DataColumn
      Private dcCodCom As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

      
      
      Friend Sub New()
         MyBase.New("740_408")
         Me.InitClass
         
         Me.NomeDatabase = "BNSTUDIO-2025"
         Me.YearForDbUnico = "2025"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "daltadex"
      End Sub

      
      Friend Sub New(table As DataTable)
         MyBase.New(table.TableName)

         Me.NomeDatabase = "BNSTUDIO-2025"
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
         Me.dcChiaveFiglioCustom = MyBase.Columns("ChiaveFiglioCustom")
         Me.dcChiaveFiglioMov = MyBase.Columns("ChiaveFiglioMov")
         Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
         Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
         Me.dcDataIni = MyBase.Columns("DataIni")
         Me.dcDataFin = MyBase.Columns("DataFin")
         Me.dcCodReg = MyBase.Columns("CodReg")
         Me.dcObbiettivo = MyBase.Columns("Obbiettivo")
         Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
         Me.dcCostiAgev = MyBase.Columns("CostiAgev")
         Me.dcIntAiuto = MyBase.Columns("IntAiuto")
         Me.dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
         Me.dcCodRegBase = MyBase.Columns("CodRegBase")
         Me.dcQuadro = MyBase.Columns("Quadro")
         Me.dcTipoNorma = MyBase.Columns("TipoNorma")
         Me.dcAnno = MyBase.Columns("Anno")
         Me.dcNumero = MyBase.Columns("Numero")
         Me.dcArticolo = MyBase.Columns("Articolo")
         Me.dcEstensione = MyBase.Columns("Estensione")
         Me.dcComma_Num = MyBase.Columns("Comma_Num")
         Me.dcComma_Est = MyBase.Columns("Comma_Est")
         Me.dcComma_Let = MyBase.Columns("Comma_Let")
         Me.dcCodAtt = MyBase.Columns("CodAtt")
         Me.dcSettore = MyBase.Columns("Settore")
         Me.dcTipoSIEG = MyBase.Columns("TipoSIEG")
         Me.dcCodCar = MyBase.Columns("CodCar")
         Me.dcCodCom = MyBase.Columns("CodCom")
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

         Me.dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveFiglioCustom.MaxLength = 3
         Me.dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveFiglioCustom)

         Me.dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveFiglioMov.MaxLength = 4
         Me.dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveFiglioMov)

         Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveCustom.MaxLength = 3
         Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveCustom)

         Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveMov.MaxLength = 4
         Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveMov)

         Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDataIni.MaxLength = 8
         MyBase.Columns.Add(Me.dcDataIni)

         Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDataFin.MaxLength = 8
         MyBase.Columns.Add(Me.dcDataFin)

         Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodReg.MaxLength = 2
         MyBase.Columns.Add(Me.dcCodReg)

         Me.dcObbiettivo = New DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcObbiettivo)

         Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTipologiaCosti)

         Me.dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcCostiAgev)

         Me.dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcIntAiuto)

         Me.dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcImpAiutoSpet)

         Me.dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodRegBase.MaxLength = 2
         MyBase.Columns.Add(Me.dcCodRegBase)

         Me.dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcQuadro)

         Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTipoNorma)

         Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcAnno.MaxLength = 4
         MyBase.Columns.Add(Me.dcAnno)

         Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumero.MaxLength = 5
         MyBase.Columns.Add(Me.dcNumero)

         Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcArticolo.MaxLength = 5
         MyBase.Columns.Add(Me.dcArticolo)

         Me.dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcEstensione)

         Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComma_Num.MaxLength = 5
         MyBase.Columns.Add(Me.dcComma_Num)

         Me.dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcComma_Est)

         Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComma_Let.MaxLength = 5
         MyBase.Columns.Add(Me.dcComma_Let)

         Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodAtt.MaxLength = 6
         MyBase.Columns.Add(Me.dcCodAtt)

         Me.dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcSettore)

         Me.dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTipoSIEG)

         Me.dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodCar.MaxLength = 20
         MyBase.Columns.Add(Me.dcCodCar)

         Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodCom.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodCom)

         Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumArc.MaxLength = 3
         MyBase.Columns.Add(Me.dcSys_NumArc)

         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         Me.dcSys_Identity.AllowDBNull = false
         dcSys_Identity.AutoIncrement = True
         dcSys_Identity.AutoIncrementSeed = 1
         dcSys_Identity.AutoIncrementStep = 1
         MyBase.Columns.Add(Me.dcSys_Identity)

         Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumDic.AllowDBNull = false
         MyBase.Columns.Add(Me.dcSys_NumDic)

         Me.Constraints.Add(New UniqueConstraint("Uqc740_408", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveFiglioCustom, Me.dcChiaveFiglioMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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

      Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
         Get
            Return Me.dcChiaveFiglioCustom
         End Get
      End Property

      Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
         Get
            Return Me.dcChiaveFiglioMov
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

      Public ReadOnly Property DataIniColumn() As DataColumn
         Get
            Return Me.dcDataIni
         End Get
      End Property

      Public ReadOnly Property DataFinColumn() As DataColumn
         Get
            Return Me.dcDataFin
         End Get
      End Property

      Public ReadOnly Property CodRegColumn() As DataColumn
         Get
            Return Me.dcCodReg
         End Get
      End Property

      Public ReadOnly Property ObbiettivoColumn() As DataColumn
         Get
            Return Me.dcObbiettivo
         End Get
      End Property

      Public ReadOnly Property TipologiaCostiColumn() As DataColumn
         Get
            Return Me.dcTipologiaCosti
         End Get
      End Property

      Public ReadOnly Property CostiAgevColumn() As DataColumn
         Get
            Return Me.dcCostiAgev
         End Get
      End Property

      Public ReadOnly Property IntAiutoColumn() As DataColumn
         Get
            Return Me.dcIntAiuto
         End Get
      End Property

      Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
         Get
            Return Me.dcImpAiutoSpet
         End Get
      End Property

      Public ReadOnly Property CodRegBaseColumn() As DataColumn
         Get
            Return Me.dcCodRegBase
         End Get
      End Property

      Public ReadOnly Property QuadroColumn() As DataColumn
         Get
            Return Me.dcQuadro
         End Get
      End Property

      Public ReadOnly Property TipoNormaColumn() As DataColumn
         Get
            Return Me.dcTipoNorma
         End Get
      End Property

      Public ReadOnly Property AnnoColumn() As DataColumn
         Get
            Return Me.dcAnno
         End Get
      End Property

      Public ReadOnly Property NumeroColumn() As DataColumn
         Get
            Return Me.dcNumero
         End Get
      End Property

      Public ReadOnly Property ArticoloColumn() As DataColumn
         Get
            Return Me.dcArticolo
         End Get
      End Property

      Public ReadOnly Property EstensioneColumn() As DataColumn
         Get
            Return Me.dcEstensione
         End Get
      End Property

      Public ReadOnly Property Comma_NumColumn() As DataColumn
         Get
            Return Me.dcComma_Num
         End Get
      End Property

      Public ReadOnly Property Comma_EstColumn() As DataColumn
         Get
            Return Me.dcComma_Est
         End Get
      End Property

      Public ReadOnly Property Comma_LetColumn() As DataColumn
         Get
            Return Me.dcComma_Let
         End Get
      End Property

      Public ReadOnly Property CodAttColumn() As DataColumn
         Get
            Return Me.dcCodAtt
         End Get
      End Property

      Public ReadOnly Property SettoreColumn() As DataColumn
         Get
            Return Me.dcSettore
         End Get
      End Property

      Public ReadOnly Property TipoSIEGColumn() As DataColumn
         Get
            Return Me.dcTipoSIEG
         End Get
      End Property

      Public ReadOnly Property CodCarColumn() As DataColumn
         Get
            Return Me.dcCodCar
         End Get
      End Property

      Public ReadOnly Property CodComColumn() As DataColumn
         Get
            Return Me.dcCodCom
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
            Return Me.Rows.Count
         End Get
      End Property
      
      
      Public Default ReadOnly Property Item(ByVal index As Integer) As _740_408Row
         Get
            Return CType(Me.Rows(index),_740_408Row)
         End Get
      End Property


      Public Overrides Function Clone() As DataTable
         Dim dt As _740_408DataTable
         dt = CType(MyBase.Clone(),_740_408DataTable)
         dt.InitVars

         Return dt
      End Function

      
      Public Function New_740_408Row() As _740_408Row
         Return CType(Me.NewRow, _740_408Row)
      End Function

      
      Public Sub Remove_740_408Row(row As _740_408Row)
         MyBase.Rows.Remove(row)
      End Sub

      
      Public Sub Add_740_408Row(row As _740_408Row)
         Me.Rows.Add(row)
      End Sub

      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return MyBase.Rows.GetEnumerator
      End Function
      
      Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
         Return New _740_408Row(builder)
      End Function

      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_740_408Row)
      End Function

      
      Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveFiglioCustom As String, ChiaveFiglioMov As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_408Row
         Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_408Row)
      End Function

   End Class

   '''<summary>
   '''Represents strongly named DataRow class.
   '''</summary>
   <System.Diagnostics.DebuggerStepThrough()>  _
   Public Class _740_408Row
      Inherits DataRowBase

      Private dt740_408 As _740_408DataTable

      
      

      Friend Sub New(rb As DataRowBuilder)
         MyBase.New(rb)
         Me.dt740_408 = CType(Me.Table,_740_408DataTable)
      End Sub

      
      Public Property FLAG() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.FLAGColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.FLAGColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.FLAGColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.FLAGColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property DatVar() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.DatVarColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.DatVarColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.DatVarColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.DatVarColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property OraVar() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.OraVarColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.OraVarColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.OraVarColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.OraVarColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property FlagEdit() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.FlagEditColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.FlagEditColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.FlagEditColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.FlagEditColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiavePadreDic() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiavePadreDicColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiavePadreDicColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiavePadreDicColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiavePadreDicColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiavePadreCustom() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiavePadreCustomColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiavePadreCustomColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiavePadreCustomColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiavePadreCustomColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiaveFiglioCustom() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveFiglioCustomColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiaveFiglioCustomColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveFiglioCustomColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiaveFiglioCustomColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiaveFiglioMov() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveFiglioMovColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiaveFiglioMovColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveFiglioMovColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiaveFiglioMovColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiaveCustom() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveCustomColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiaveCustomColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveCustomColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiaveCustomColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property ChiaveMov() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveMovColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ChiaveMovColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ChiaveMovColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ChiaveMovColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property DataIni() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.DataIniColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.DataIniColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.DataIniColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.DataIniColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property DataFin() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.DataFinColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.DataFinColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.DataFinColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.DataFinColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property CodReg() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CodRegColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.CodRegColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.CodRegColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CodRegColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Obbiettivo() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ObbiettivoColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.ObbiettivoColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.ObbiettivoColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.ObbiettivoColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property TipologiaCosti() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.TipologiaCostiColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.TipologiaCostiColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.TipologiaCostiColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.TipologiaCostiColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property CostiAgev() As long
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CostiAgevColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Long = MyBase.GetFieldlong(obj, dt740_408.CostiAgevColumn.ColumnName,false)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as long)
            Dim dcLocal As DataColumn = Me.dt740_408.CostiAgevColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CostiAgevColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public ReadOnly Property CostiAgev(bolNegative As Boolean) As long
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CostiAgevColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Long = MyBase.GetFieldlong(obj, dt740_408.CostiAgevColumn.ColumnName,bolNegative)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
      End Property

      
   
      Public Property IntAiuto() As decimal
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.IntAiutoColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Decimal = MyBase.GetFieldDec(obj, dt740_408.IntAiutoColumn.ColumnName,false)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as decimal)
            Dim dcLocal As DataColumn = Me.dt740_408.IntAiutoColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.IntAiutoColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public ReadOnly Property IntAiuto(bolNegative As Boolean) As decimal
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.IntAiutoColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Decimal = MyBase.GetFieldDec(obj, dt740_408.IntAiutoColumn.ColumnName,bolNegative)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
      End Property

      
   
      Public Property ImpAiutoSpet() As long
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ImpAiutoSpetColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Long = MyBase.GetFieldlong(obj, dt740_408.ImpAiutoSpetColumn.ColumnName,false)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as long)
            Dim dcLocal As DataColumn = Me.dt740_408.ImpAiutoSpetColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ImpAiutoSpetColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public ReadOnly Property ImpAiutoSpet(bolNegative As Boolean) As long
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ImpAiutoSpetColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Long = MyBase.GetFieldlong(obj, dt740_408.ImpAiutoSpetColumn.ColumnName,bolNegative)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
      End Property

      
   
      Public Property CodRegBase() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CodRegBaseColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.CodRegBaseColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.CodRegBaseColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CodRegBaseColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Quadro() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.QuadroColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.QuadroColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.QuadroColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.QuadroColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property TipoNorma() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.TipoNormaColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.TipoNormaColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.TipoNormaColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.TipoNormaColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property Anno() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.AnnoColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.AnnoColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.AnnoColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.AnnoColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Numero() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.NumeroColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.NumeroColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.NumeroColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.NumeroColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Articolo() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.ArticoloColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.ArticoloColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.ArticoloColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.ArticoloColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Estensione() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.EstensioneColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.EstensioneColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.EstensioneColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.EstensioneColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property Comma_Num() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Comma_NumColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.Comma_NumColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.Comma_NumColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.Comma_NumColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Comma_Est() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Comma_EstColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.Comma_EstColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.Comma_EstColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.Comma_EstColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property Comma_Let() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Comma_LetColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.Comma_LetColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.Comma_LetColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.Comma_LetColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property CodAtt() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CodAttColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.CodAttColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.CodAttColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CodAttColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Settore() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.SettoreColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.SettoreColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.SettoreColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.SettoreColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property TipoSIEG() As Int16
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.TipoSIEGColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Int16 = MyBase.GetFieldShort(obj, dt740_408.TipoSIEGColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Int16)
            If not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString()) Then
               MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 740_408", value.ToString()))
            Else
               Dim dcLocal As DataColumn = Me.dt740_408.TipoSIEGColumn
               Dim obj As Object = Me(dcLocal)
               MyBase.SetField(obj, value, dt740_408.TipoSIEGColumn.ColumnName)
               Me(dcLocal) = obj
            End If
         End Set
      End Property

      
   
      Public Property CodCar() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CodCarColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.CodCarColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.CodCarColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CodCarColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property CodCom() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.CodComColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.CodComColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.CodComColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.CodComColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Sys_NumArc() As String
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_NumArcColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As String = MyBase.GetFieldString(obj, dt740_408.Sys_NumArcColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_NumArcColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.Sys_NumArcColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Sys_Identity() As Integer
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_IdentityColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Integer = MyBase.GetFieldInt(obj, dt740_408.Sys_IdentityColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Integer)
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_IdentityColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.Sys_IdentityColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property

      
   
      Public Property Sys_NumDic() As Integer
         Get
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_NumDicColumn
            Dim obj As Object = Me(dcLocal)
            Dim f As Integer = MyBase.GetFieldInt(obj, dt740_408.Sys_NumDicColumn.ColumnName)
            If Not Object.Equals(Me(dcLocal), obj) Then Me(dcLocal) = obj
            Return f
         End Get
         Set(Value as Integer)
            Dim dcLocal As DataColumn = Me.dt740_408.Sys_NumDicColumn
            Dim obj As Object = Me(dcLocal)
            MyBase.SetField(obj, value, dt740_408.Sys_NumDicColumn.ColumnName)
            Me(dcLocal) = obj
         End Set
      End Property
   End Class

End Class

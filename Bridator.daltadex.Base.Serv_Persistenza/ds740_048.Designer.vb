Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_048
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
        
    Private dt740_048 As _740_048DataTable
    
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            If (Not (ds.Tables("740_048")) Is Nothing) Then
                Me.Tables.Add(New _740_048DataTable(ds.Tables("740_048")))
            End If
            
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_048 = CType(Me.Tables("740_048"),_740_048DataTable)
        If (Not (Me.dt740_048) Is Nothing) Then
            Me.dt740_048.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_048"
        Me.EnforceConstraints = true
        Me.dt740_048 = New _740_048DataTable
        Me.Tables.Add(Me.dt740_048)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim obj As DataTable
        For Each obj In Me.Tables
            If Object.Equals(obj.GetType, objtype) Then
                Return CType(obj,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_048() As _740_048DataTable
        Get
            Return Me.dt740_048
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_048 = CType(MyBase.Clone,ds740_048)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_048DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcKeyCodFis As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcDenominazione As DataColumn
        
        Private dcCodAna As DataColumn
        
        Private dcDatVarAna As DataColumn
        
        Private dcOraVarAna As DataColumn
        
        Private dcNumACFiglio As DataColumn
        
        Private dcAC2_CodCom As DataColumn
        
        Private dcAC2_FlagLoc As DataColumn
        
        Private dcAC2_Comune As DataColumn
        
        Private dcAC2_TerUrb As DataColumn
        
        Private dcAC2_UrbCom As DataColumn
        
        Private dcAC2_Foglio As DataColumn
        
        Private dcAC2_PartC1 As DataColumn
        
        Private dcAC2_PartC2 As DataColumn
        
        Private dcAC2_SubAlt As DataColumn
        
        Private dcAC3_AccData As DataColumn
        
        Private dcAC3_AccNum As DataColumn
        
        Private dcAC3_AccCodPro As DataColumn
        
        Private dcAC3_AccDesPro As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_048")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcDenominazione = MyBase.Columns("Denominazione")
            Me.dcCodAna = MyBase.Columns("CodAna")
            Me.dcDatVarAna = MyBase.Columns("DatVarAna")
            Me.dcOraVarAna = MyBase.Columns("OraVarAna")
            Me.dcNumACFiglio = MyBase.Columns("NumACFiglio")
            Me.dcAC2_CodCom = MyBase.Columns("AC2_CodCom")
            Me.dcAC2_FlagLoc = MyBase.Columns("AC2_FlagLoc")
            Me.dcAC2_Comune = MyBase.Columns("AC2_Comune")
            Me.dcAC2_TerUrb = MyBase.Columns("AC2_TerUrb")
            Me.dcAC2_UrbCom = MyBase.Columns("AC2_UrbCom")
            Me.dcAC2_Foglio = MyBase.Columns("AC2_Foglio")
            Me.dcAC2_PartC1 = MyBase.Columns("AC2_PartC1")
            Me.dcAC2_PartC2 = MyBase.Columns("AC2_PartC2")
            Me.dcAC2_SubAlt = MyBase.Columns("AC2_SubAlt")
            Me.dcAC3_AccData = MyBase.Columns("AC3_AccData")
            Me.dcAC3_AccNum = MyBase.Columns("AC3_AccNum")
            Me.dcAC3_AccCodPro = MyBase.Columns("AC3_AccCodPro")
            Me.dcAC3_AccDesPro = MyBase.Columns("AC3_AccDesPro")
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
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
			Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
			Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcDenominazione = New DataColumn("Denominazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenominazione.MaxLength = 40
            MyBase.Columns.Add(Me.dcDenominazione)
            Me.dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAna.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAna)
            Me.dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarAna)
            Me.dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarAna)
            Me.dcNumACFiglio = New DataColumn("NumACFiglio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumACFiglio)
            Me.dcAC2_CodCom = New DataColumn("AC2_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_CodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcAC2_CodCom)
            Me.dcAC2_FlagLoc = New DataColumn("AC2_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(Me.dcAC2_FlagLoc)
            Me.dcAC2_Comune = New DataColumn("AC2_Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_Comune.MaxLength = 35
            MyBase.Columns.Add(Me.dcAC2_Comune)
            Me.dcAC2_TerUrb = New DataColumn("AC2_TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAC2_TerUrb)
            Me.dcAC2_UrbCom = New DataColumn("AC2_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_UrbCom.MaxLength = 3
            MyBase.Columns.Add(Me.dcAC2_UrbCom)
            Me.dcAC2_Foglio = New DataColumn("AC2_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_Foglio.MaxLength = 4
            MyBase.Columns.Add(Me.dcAC2_Foglio)
            Me.dcAC2_PartC1 = New DataColumn("AC2_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_PartC1.MaxLength = 5
            MyBase.Columns.Add(Me.dcAC2_PartC1)
            Me.dcAC2_PartC2 = New DataColumn("AC2_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_PartC2.MaxLength = 4
            MyBase.Columns.Add(Me.dcAC2_PartC2)
            Me.dcAC2_SubAlt = New DataColumn("AC2_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC2_SubAlt.MaxLength = 4
            MyBase.Columns.Add(Me.dcAC2_SubAlt)
            Me.dcAC3_AccData = New DataColumn("AC3_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC3_AccData.MaxLength = 8
            MyBase.Columns.Add(Me.dcAC3_AccData)
            Me.dcAC3_AccNum = New DataColumn("AC3_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC3_AccNum.MaxLength = 9
            MyBase.Columns.Add(Me.dcAC3_AccNum)
            Me.dcAC3_AccCodPro = New DataColumn("AC3_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC3_AccCodPro.MaxLength = 2
            MyBase.Columns.Add(Me.dcAC3_AccCodPro)
            Me.dcAC3_AccDesPro = New DataColumn("AC3_AccDesPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAC3_AccDesPro.MaxLength = 28
            MyBase.Columns.Add(Me.dcAC3_AccDesPro)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_048", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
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
        
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property DenominazioneColumn() As DataColumn
            Get
                Return Me.dcDenominazione
            End Get
        End Property
        
        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return Me.dcCodAna
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return Me.dcDatVarAna
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return Me.dcOraVarAna
            End Get
        End Property
        
        Public ReadOnly Property NumACFiglioColumn() As DataColumn
            Get
                Return Me.dcNumACFiglio
            End Get
        End Property
        
        Public ReadOnly Property AC2_CodComColumn() As DataColumn
            Get
                Return Me.dcAC2_CodCom
            End Get
        End Property
        
        Public ReadOnly Property AC2_FlagLocColumn() As DataColumn
            Get
                Return Me.dcAC2_FlagLoc
            End Get
        End Property
        
        Public ReadOnly Property AC2_ComuneColumn() As DataColumn
            Get
                Return Me.dcAC2_Comune
            End Get
        End Property
        
        Public ReadOnly Property AC2_TerUrbColumn() As DataColumn
            Get
                Return Me.dcAC2_TerUrb
            End Get
        End Property
        
        Public ReadOnly Property AC2_UrbComColumn() As DataColumn
            Get
                Return Me.dcAC2_UrbCom
            End Get
        End Property
        
        Public ReadOnly Property AC2_FoglioColumn() As DataColumn
            Get
                Return Me.dcAC2_Foglio
            End Get
        End Property
        
        Public ReadOnly Property AC2_PartC1Column() As DataColumn
            Get
                Return Me.dcAC2_PartC1
            End Get
        End Property
        
        Public ReadOnly Property AC2_PartC2Column() As DataColumn
            Get
                Return Me.dcAC2_PartC2
            End Get
        End Property
        
        Public ReadOnly Property AC2_SubAltColumn() As DataColumn
            Get
                Return Me.dcAC2_SubAlt
            End Get
        End Property
        
        Public ReadOnly Property AC3_AccDataColumn() As DataColumn
            Get
                Return Me.dcAC3_AccData
            End Get
        End Property
        
        Public ReadOnly Property AC3_AccNumColumn() As DataColumn
            Get
                Return Me.dcAC3_AccNum
            End Get
        End Property
        
        Public ReadOnly Property AC3_AccCodProColumn() As DataColumn
            Get
                Return Me.dcAC3_AccCodPro
            End Get
        End Property
        
        Public ReadOnly Property AC3_AccDesProColumn() As DataColumn
            Get
                Return Me.dcAC3_AccDesPro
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_048Row
            Get
                Return CType(Me.Rows(index),_740_048Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_048DataTable = CType(MyBase.Clone,_740_048DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_048Row() As _740_048Row
            Return CType(Me.NewRow,_740_048Row)
        End Function
        
        Public Sub Remove_740_048Row(ByVal row As _740_048Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_048Row(ByVal row As _740_048Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_048Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_048Row)
        End Function
        
'<premio> 
Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_048Row
Return DirectCast(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_048Row)
End Function
'</premio> 
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_048Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_048 As _740_048DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_048 = CType(Me.Table,_740_048DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.FLAGColumn), Me.dt740_048.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.FLAGColumn), value, Me.dt740_048.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.DatVarColumn), Me.dt740_048.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.DatVarColumn), value, Me.dt740_048.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.OraVarColumn), Me.dt740_048.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.OraVarColumn), value, Me.dt740_048.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.FlagEditColumn), Me.dt740_048.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.FlagEditColumn), value, Me.dt740_048.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.ChiavePadreColumn), Me.dt740_048.ChiavePadreColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.ChiavePadreColumn), value, Me.dt740_048.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.ChiaveCustomColumn), Me.dt740_048.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.ChiaveCustomColumn), value, Me.dt740_048.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.ChiaveMovColumn), Me.dt740_048.ChiaveMovColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.ChiaveMovColumn), value, Me.dt740_048.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.KeyCodFisColumn), Me.dt740_048.KeyCodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.KeyCodFisColumn), value, Me.dt740_048.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.CodFisColumn), Me.dt740_048.CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.CodFisColumn), value, Me.dt740_048.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Denominazione() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.DenominazioneColumn), Me.dt740_048.DenominazioneColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.DenominazioneColumn), value, Me.dt740_048.DenominazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.CodAnaColumn), Me.dt740_048.CodAnaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.CodAnaColumn), value, Me.dt740_048.CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.DatVarAnaColumn), Me.dt740_048.DatVarAnaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.DatVarAnaColumn), value, Me.dt740_048.DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.OraVarAnaColumn), Me.dt740_048.OraVarAnaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.OraVarAnaColumn), value, Me.dt740_048.OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumACFiglio() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_048.NumACFiglioColumn), Me.dt740_048.NumACFiglioColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.NumACFiglioColumn), value, Me.dt740_048.NumACFiglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_CodComColumn), Me.dt740_048.AC2_CodComColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_CodComColumn), value, Me.dt740_048.AC2_CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_FlagLoc() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_FlagLocColumn), Me.dt740_048.AC2_FlagLocColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_FlagLocColumn), value, Me.dt740_048.AC2_FlagLocColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_Comune() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_ComuneColumn), Me.dt740_048.AC2_ComuneColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_ComuneColumn), value, Me.dt740_048.AC2_ComuneColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_TerUrb() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_048.AC2_TerUrbColumn), Me.dt740_048.AC2_TerUrbColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".contains( value.tostring() ) Then
                    Msgbox (string.Format( "Il valore {0} non e' un valore ammesso nel combo associato alla colonna AC2_TerUrb della tabella 740_048", value.ToString() ) )
                    return 
                    
                End If
                
                SetField(Me(Me.dt740_048.AC2_TerUrbColumn), value, Me.dt740_048.AC2_TerUrbColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_UrbCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_UrbComColumn), Me.dt740_048.AC2_UrbComColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_UrbComColumn), value, Me.dt740_048.AC2_UrbComColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_Foglio() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_FoglioColumn), Me.dt740_048.AC2_FoglioColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_FoglioColumn), value, Me.dt740_048.AC2_FoglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC2_PartC1() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_PartC1Column), Me.dt740_048.AC2_PartC1Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_PartC1Column), value, Me.dt740_048.AC2_PartC1Column.ColumnName)
            End Set
        End Property
        
        Public Property AC2_PartC2() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_PartC2Column), Me.dt740_048.AC2_PartC2Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_PartC2Column), value, Me.dt740_048.AC2_PartC2Column.ColumnName)
            End Set
        End Property
        
        Public Property AC2_SubAlt() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC2_SubAltColumn), Me.dt740_048.AC2_SubAltColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC2_SubAltColumn), value, Me.dt740_048.AC2_SubAltColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC3_AccData() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC3_AccDataColumn), Me.dt740_048.AC3_AccDataColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC3_AccDataColumn), value, Me.dt740_048.AC3_AccDataColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC3_AccNum() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC3_AccNumColumn), Me.dt740_048.AC3_AccNumColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC3_AccNumColumn), value, Me.dt740_048.AC3_AccNumColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC3_AccCodPro() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC3_AccCodProColumn), Me.dt740_048.AC3_AccCodProColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC3_AccCodProColumn), value, Me.dt740_048.AC3_AccCodProColumn.ColumnName)
            End Set
        End Property
        
        Public Property AC3_AccDesPro() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.AC3_AccDesProColumn), Me.dt740_048.AC3_AccDesProColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.AC3_AccDesProColumn), value, Me.dt740_048.AC3_AccDesProColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_048.Sys_NumArcColumn), Me.dt740_048.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.Sys_NumArcColumn), value, Me.dt740_048.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_048.Sys_IdentityColumn), Me.dt740_048.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.Sys_IdentityColumn), value, Me.dt740_048.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_048.Sys_NumDicColumn), Me.dt740_048.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_048.Sys_NumDicColumn), value, Me.dt740_048.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

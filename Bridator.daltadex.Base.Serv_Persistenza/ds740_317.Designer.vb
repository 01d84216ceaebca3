Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_317
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_317 As _740_317DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_317")) Is Nothing) Then
                MyBase.Tables.Add(New _740_317DataTable(ds.Tables("740_317")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_317 = CType(MyBase.Tables("740_317"),_740_317DataTable)
        If (Not (Me.dt740_317) Is Nothing) Then
            Me.dt740_317.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_317"
        Me.EnforceConstraints = true
        Me.dt740_317 = New _740_317DataTable()
        MyBase.Tables.Add(Me.dt740_317)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_317() As _740_317DataTable
        Get
            Return Me.dt740_317
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_317 = CType(MyBase.Clone,ds740_317)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_317DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcDenomDip As Global.System.Data.DataColumn
        
        Private dcDatPart As Global.System.Data.DataColumn
        
        Private dcDatArr As Global.System.Data.DataColumn
        
        Private dcNumGG As Global.System.Data.DataColumn
        
        Private dcEstremiDoc As Global.System.Data.DataColumn
        
        Private dcDenomCli As Global.System.Data.DataColumn
        
        Private dcCodComDest As Global.System.Data.DataColumn
        
        Private dcComDest As Global.System.Data.DataColumn
        
        Private dcProDest As Global.System.Data.DataColumn
        
        Private dcCapDest As Global.System.Data.DataColumn
        
        Private dcIndDest As Global.System.Data.DataColumn
        
        Private dcTipo As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_317")
            Me.InitClass
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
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
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcDenomDip = New Global.System.Data.DataColumn("DenomDip", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcDenomDip)
            Me.dcDatPart = New Global.System.Data.DataColumn("DatPart", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPart)
            Me.dcDatArr = New Global.System.Data.DataColumn("DatArr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatArr)
            Me.dcNumGG = New Global.System.Data.DataColumn("NumGG", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGG)
            Me.dcEstremiDoc = New Global.System.Data.DataColumn("EstremiDoc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(Me.dcEstremiDoc)
            Me.dcDenomCli = New Global.System.Data.DataColumn("DenomCli", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDenomCli.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenomCli)
            Me.dcCodComDest = New Global.System.Data.DataColumn("CodComDest", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComDest)
            Me.dcComDest = New Global.System.Data.DataColumn("ComDest", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            MyBase.Columns.Add(Me.dcComDest)
            Me.dcProDest = New Global.System.Data.DataColumn("ProDest", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            MyBase.Columns.Add(Me.dcProDest)
            Me.dcCapDest = New Global.System.Data.DataColumn("CapDest", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapDest)
            Me.dcIndDest = New Global.System.Data.DataColumn("IndDest", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndDest)
            Me.dcTipo = New Global.System.Data.DataColumn("Tipo", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)
            Me.dcProvenienza = New Global.System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_317", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property DenomDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDenomDip
            End Get
        End Property
        
        Public ReadOnly Property DatPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPart
            End Get
        End Property
        
        Public ReadOnly Property DatArrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatArr
            End Get
        End Property
        
        Public ReadOnly Property NumGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGG
            End Get
        End Property
        
        Public ReadOnly Property EstremiDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEstremiDoc
            End Get
        End Property
        
        Public ReadOnly Property DenomCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDenomCli
            End Get
        End Property
        
        Public ReadOnly Property CodComDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComDest
            End Get
        End Property
        
        Public ReadOnly Property ComDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComDest
            End Get
        End Property
        
        Public ReadOnly Property ProDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProDest
            End Get
        End Property
        
        Public ReadOnly Property CapDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapDest
            End Get
        End Property
        
        Public ReadOnly Property IndDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndDest
            End Get
        End Property
        
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_317Row
            Get
                Return CType(Me.Rows(index),_740_317Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_317DataTable = CType(MyBase.Clone,_740_317DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_317Row() As _740_317Row
            Return CType(Me.NewRow,_740_317Row)
        End Function
        
        Public Sub Remove_740_317Row(ByVal row As _740_317Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_317Row(ByVal row As _740_317Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_317Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_317Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_317Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_317Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_317Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_317 As _740_317DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_317 = CType(Me.Table,_740_317DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.FLAGColumn), Me.dt740_317.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.FLAGColumn), value, Me.dt740_317.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.DatVarColumn), Me.dt740_317.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.DatVarColumn), value, Me.dt740_317.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.OraVarColumn), Me.dt740_317.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.OraVarColumn), value, Me.dt740_317.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.FlagEditColumn), Me.dt740_317.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.FlagEditColumn), value, Me.dt740_317.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ChiavePadreDicColumn), Me.dt740_317.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ChiavePadreDicColumn), value, Me.dt740_317.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ChiavePadreCustomColumn), Me.dt740_317.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ChiavePadreCustomColumn), value, Me.dt740_317.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ChiaveCustomColumn), Me.dt740_317.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ChiaveCustomColumn), value, Me.dt740_317.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ChiaveMovColumn), Me.dt740_317.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ChiaveMovColumn), value, Me.dt740_317.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_317.CalcoloColumn), Me.dt740_317.CalcoloColumn.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString)=false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_317", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_317.CalcoloColumn), value, Me.dt740_317.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DenomDip() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.DenomDipColumn), Me.dt740_317.DenomDipColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.DenomDipColumn), value, Me.dt740_317.DenomDipColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatPart() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.DatPartColumn), Me.dt740_317.DatPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.DatPartColumn), value, Me.dt740_317.DatPartColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatArr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.DatArrColumn), Me.dt740_317.DatArrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.DatArrColumn), value, Me.dt740_317.DatArrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumGG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_317.NumGGColumn), Me.dt740_317.NumGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.NumGGColumn), value, Me.dt740_317.NumGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property EstremiDoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.EstremiDocColumn), Me.dt740_317.EstremiDocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.EstremiDocColumn), value, Me.dt740_317.EstremiDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property DenomCli() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.DenomCliColumn), Me.dt740_317.DenomCliColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.DenomCliColumn), value, Me.dt740_317.DenomCliColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.CodComDestColumn), Me.dt740_317.CodComDestColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.CodComDestColumn), value, Me.dt740_317.CodComDestColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ComDestColumn), Me.dt740_317.ComDestColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ComDestColumn), value, Me.dt740_317.ComDestColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.ProDestColumn), Me.dt740_317.ProDestColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ProDestColumn), value, Me.dt740_317.ProDestColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.CapDestColumn), Me.dt740_317.CapDestColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.CapDestColumn), value, Me.dt740_317.CapDestColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.IndDestColumn), Me.dt740_317.IndDestColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.IndDestColumn), value, Me.dt740_317.IndDestColumn.ColumnName)
            End Set
        End Property
        
        Public Property Tipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_317.TipoColumn), Me.dt740_317.TipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2".Contains(value.ToString)=false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_317", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_317.TipoColumn), value, Me.dt740_317.TipoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_317.ProvenienzaColumn), Me.dt740_317.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.ProvenienzaColumn), value, Me.dt740_317.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_317.Sys_NumArcColumn), Me.dt740_317.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.Sys_NumArcColumn), value, Me.dt740_317.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_317.Sys_IdentityColumn), Me.dt740_317.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.Sys_IdentityColumn), value, Me.dt740_317.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_317.Sys_NumDicColumn), Me.dt740_317.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_317.Sys_NumDicColumn), value, Me.dt740_317.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

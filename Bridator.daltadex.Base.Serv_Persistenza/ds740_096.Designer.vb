Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_096
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_096 As _740_096DataTable
    
    Public Sub New()
        MyBase.New
        
        Me.InitClass
        
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (schema) Is Nothing) Then
            Dim temp As Global.System.Data.DataSet = New Global.System.Data.DataSet
            temp.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            If (Not (temp.Tables("740_096")) Is Nothing) Then
                MyBase.Tables.Add(New _740_096DataTable(temp.Tables("740_096")))
            End If
            Me.DataSetName = temp.DataSetName
            Me.EnforceConstraints = temp.EnforceConstraints
            Me.Merge(temp, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_096 = CType(MyBase.Tables("740_096"),_740_096DataTable)
        If (Not (Me.dt740_096) Is Nothing) Then
            Me.dt740_096.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_096"
        Me.EnforceConstraints = true
        Me.dt740_096 = New _740_096DataTable
        MyBase.Tables.Add(Me.dt740_096)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Global.System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In MyBase.Tables
            If Object.Equals(dt.GetType,objtype) Then
                Return CType(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_096() As _740_096DataTable
        Get
            Return Me.dt740_096
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_096 = CType(MyBase.Clone,ds740_096)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_096DataTable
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
        
        Private dcCodCred As Global.System.Data.DataColumn
        
        Private dcNaturaCessione As Global.System.Data.DataColumn
        
        Private dcAnnoRif As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcImpRicev As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcProStato As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_096")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodCred = MyBase.Columns("CodCred")
            Me.dcNaturaCessione = MyBase.Columns("NaturaCessione")
            Me.dcAnnoRif = MyBase.Columns("AnnoRif")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImpRicev = MyBase.Columns("ImpRicev")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            
            Me.dcCodCred = New Global.System.Data.DataColumn("CodCred", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodCred.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodCred)
            
            Me.dcNaturaCessione = New Global.System.Data.DataColumn("NaturaCessione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNaturaCessione)
            
            Me.dcAnnoRif = New Global.System.Data.DataColumn("AnnoRif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoRif)
            
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            
            Me.dcImpRicev = New Global.System.Data.DataColumn("ImpRicev", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpRicev)
            
            Me.dcProvenienza = New Global.System.Data.DataColumn("Provenienza", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            
            Me.dcProStato = New Global.System.Data.DataColumn("ProStato", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProStato)
            
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_096", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property CodCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCred
            End Get
        End Property
        
        Public ReadOnly Property NaturaCessioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNaturaCessione
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRif
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ImpRicevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpRicev
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ProStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProStato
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_096Row
            Get
                Return CType(Me.Rows(index),_740_096Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_096DataTable = CType(MyBase.Clone,_740_096DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_096Row() As _740_096Row
            Return CType(Me.NewRow,_740_096Row)
        End Function
        
        Public Sub Remove_740_096Row(ByVal row As _740_096Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_096Row(ByVal row As _740_096Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_096Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_096Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_096Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_096Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_096Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_096 As _740_096DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_096 = CType(Me.Table,_740_096DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.FLAGColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.FLAGColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.FLAGColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.DatVarColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.DatVarColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.DatVarColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.OraVarColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.OraVarColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.OraVarColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.FlagEditColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.FlagEditColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.FlagEditColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiavePadreDicColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiavePadreDicColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.ChiavePadreDicColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiavePadreCustomColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiavePadreCustomColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.ChiavePadreCustomColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiaveCustomColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiaveCustomColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.ChiaveCustomColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiaveMovColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ChiaveMovColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.ChiaveMovColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.CalcoloColumn
                Dim o As Object = Me(col)
                Dim valore As Short = MyBase.GetFieldShort(o,dt740_096.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.CalcoloColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Short)(o, value, dt740_096.CalcoloColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property CodCred() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.CodCredColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.CodCredColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.CodCredColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.CodCredColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property NaturaCessione() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.NaturaCessioneColumn
                Dim o As Object = Me(col)
                Dim valore As Short = MyBase.GetFieldShort(o,dt740_096.NaturaCessioneColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                If Not "0|1|3|4".Contains(value.ToString)
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NaturaCessione della tabella 740_096",value.ToString))
                    Exit Property
                End If
                Dim col As Global.System.Data.DataColumn = dt740_096.NaturaCessioneColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Short)(o, value, dt740_096.NaturaCessioneColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property AnnoRif() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.AnnoRifColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.AnnoRifColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.AnnoRifColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.AnnoRifColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.CodFisColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.CodFisColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.CodFisColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.CodFisColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ImpRicev() As Long
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ImpRicevColumn
                Dim o As Object = Me(col)
                Dim valore As Long = MyBase.GetFieldlong(o,dt740_096.ImpRicevColumn.ColumnName,false)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ImpRicevColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Long)(o, value, dt740_096.ImpRicevColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public ReadOnly Property ImpRicev(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ImpRicevColumn
                Dim o As Object = Me(col)
                Dim valore As Long = MyBase.GetFieldlong(o,dt740_096.ImpRicevColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
        End Property
        
        Public Property Provenienza() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ProvenienzaColumn
                Dim o As Object = Me(col)
                Dim valore As Short = MyBase.GetFieldShort(o,dt740_096.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                If Not "0|1".Contains(value.ToString)
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_096",value.ToString))
                    Exit Property
                End If
                Dim col As Global.System.Data.DataColumn = dt740_096.ProvenienzaColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Short)(o, value, dt740_096.ProvenienzaColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property ProStato() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.ProStatoColumn
                Dim o As Object = Me(col)
                Dim valore As Short = MyBase.GetFieldShort(o,dt740_096.ProStatoColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.ProStatoColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Short)(o, value, dt740_096.ProStatoColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_NumArcColumn
                Dim o As Object = Me(col)
                Dim valore As String = MyBase.GetFieldString(o,dt740_096.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_NumArcColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of String)(o, value, dt740_096.Sys_NumArcColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_IdentityColumn
                Dim o As Object = Me(col)
                Dim valore As Integer = MyBase.GetFieldInt(o,dt740_096.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_IdentityColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Integer)(o, value, dt740_096.Sys_IdentityColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_NumDicColumn
                Dim o As Object = Me(col)
                Dim valore As Integer = MyBase.GetFieldInt(o,dt740_096.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(col), o) Then Me(col) = o
                Return valore
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = dt740_096.Sys_NumDicColumn
                Dim o As Object = Me(col)
                MyBase.SetField(Of Integer)(o, value, dt740_096.Sys_NumDicColumn.ColumnName)
                Me(col) = o
            End Set
        End Property
    End Class
    
End Class

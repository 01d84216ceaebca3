Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds740_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_040 As _740_040DataTable
    
    Public Sub New()
        Call Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String
        
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet
            
            ds = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_040")) Is Nothing) Then
                MyBase.Tables.Add(New _740_040DataTable(ds.Tables("740_040")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Call Me.InitVars
        Else
            Call Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_040 = CType(MyBase.Tables("740_040"),_740_040DataTable)
        If (Not (Me.dt740_040) Is Nothing) Then
            Call Me.dt740_040.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_040"
        MyBase.EnforceConstraints = true
        
        Me.dt740_040 = New _740_040DataTable
        MyBase.Tables.Add(Me.dt740_040)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim obj As DataTable
        
        For Each obj In Me.Tables
            If Object.Equals(obj.GetType, objtype) Then
                Return CType(obj,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_040() As _740_040DataTable
        Get
            Return Me.dt740_040
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_040
        
        cln = CType(MyBase.Clone,ds740_040)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _740_040DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcProvenienza As DataColumn
        
        Private dcStato As DataColumn
        
        Private dcRecupero As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_040")
            Call Me.InitClass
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcStato = MyBase.Columns("Stato")
            Me.dcRecupero = MyBase.Columns("Recupero")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            
            Me.dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            
            Me.dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStato)
            
            Me.dcRecupero = New DataColumn("Recupero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRecupero)
            
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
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
            
            Dim Uqc740_040 As UniqueConstraint
            Dim constArray(4) As DataColumn
            constArray(0) = Me.dcChiavePadreDic
            constArray(1) = Me.dcChiavePadreCustom
            constArray(2) = Me.dcChiaveCustom
            constArray(3) = Me.dcSys_NumArc
            constArray(4) = Me.dcSys_Identity
            Uqc740_040 = New UniqueConstraint("Uqc740_040", constArray, true)
            MyBase.Constraints.Add(Uqc740_040)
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
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property StatoColumn() As DataColumn
            Get
                Return Me.dcStato
            End Get
        End Property
        
        Public ReadOnly Property RecuperoColumn() As DataColumn
            Get
                Return Me.dcRecupero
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
                Return MyBase.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_040Row
            Get
                Return CType(MyBase.Rows(index),_740_040Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_040DataTable
            
            cln = CType(MyBase.Clone,_740_040DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_040Row() As _740_040Row
            Return CType(MyBase.NewRow,_740_040Row)
        End Function
        
        Public Sub Remove_740_040Row(ByVal row As _740_040Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_040Row(ByVal row As _740_040Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_040Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_040Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_040Row
            Return CType(MyBase.Rows.Find(New Object () {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_040Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _740_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_040 As _740_040DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_040 = CType(MyBase.Table,_740_040DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.FLAGColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.FLAGColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.FLAGColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.DatVarColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.DatVarColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.DatVarColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.OraVarColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.OraVarColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.OraVarColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.FlagEditColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.FlagEditColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.FlagEditColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.ChiavePadreDicColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.ChiavePadreDicColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.ChiavePadreCustomColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.ChiavePadreCustomColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.ChiaveCustomColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.ChiaveCustomColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Dim dc As DataColumn = Me.dt740_040.CalcoloColumn
                Return Me.GetFieldShort(MyBase.Item(dc), Me.dt740_040.CalcoloColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.CalcoloColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.CodFisColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.CodFisColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.CodFisColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Dim dc As DataColumn = Me.dt740_040.ProvenienzaColumn
                Return Me.GetFieldShort(MyBase.Item(dc), Me.dt740_040.ProvenienzaColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString()) = false Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_040", value.ToString))
                    Exit Property
                End If
                Dim dc As DataColumn = Me.dt740_040.ProvenienzaColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Stato() As Short
            Get
                Dim dc As DataColumn = Me.dt740_040.StatoColumn
                Return Me.GetFieldShort(MyBase.Item(dc), Me.dt740_040.StatoColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.StatoColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.StatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Recupero() As Long
            Get
                Dim dc As DataColumn = Me.dt740_040.RecuperoColumn
                Return Me.GetFieldlong(MyBase.Item(dc), Me.dt740_040.RecuperoColumn.ColumnName, false)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.RecuperoColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.RecuperoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Recupero(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = Me.dt740_040.RecuperoColumn
                Return Me.GetFieldlong(MyBase.Item(dc), Me.dt740_040.RecuperoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim dc As DataColumn = Me.dt740_040.Sys_NumArcColumn
                Return Me.GetFieldString(MyBase.Item(dc), Me.dt740_040.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.Sys_NumArcColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As DataColumn = Me.dt740_040.Sys_IdentityColumn
                Return Me.GetFieldInt(MyBase.Item(dc), Me.dt740_040.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.Sys_IdentityColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim dc As DataColumn = Me.dt740_040.Sys_NumDicColumn
                Return Me.GetFieldInt(MyBase.Item(dc), Me.dt740_040.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Dim dc As DataColumn = Me.dt740_040.Sys_NumDicColumn
                Me.SetField(MyBase.Item(dc), value, Me.dt740_040.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

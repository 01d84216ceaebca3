Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_668
    Inherits DataSetBase
    
    Private dt740_668 As _740_668DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("740_668") Is Nothing) = False Then
                Me.Tables.Add(New _740_668DataTable(ds.Tables("740_668")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        dt740_668 = CType(Me.Tables("740_668"),_740_668DataTable)
        If (dt740_668 Is Nothing) = False Then
            dt740_668.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_668"
        Me.EnforceConstraints = true
        dt740_668 = New _740_668DataTable()
        Me.Tables.Add(dt740_668)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_668() As _740_668DataTable
        Get
            Return dt740_668
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_668
        cln = CType(MyBase.Clone,ds740_668)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_668DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_M As DataColumn
        
        Private dcM2c1 As DataColumn
        
        Private dcM2c2 As DataColumn
        
        Private dcM2c3 As DataColumn
        
        Private dcM2c4 As DataColumn
        
        Private dcM2c5 As DataColumn
        
        Private dcProvenienza As DataColumn
        
        Private dcProCodFis As DataColumn
        
        Private dcProStato As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_668")
            Me.InitClass
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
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
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM2c1 = MyBase.Columns("M2c1")
            Me.dcM2c2 = MyBase.Columns("M2c2")
            Me.dcM2c3 = MyBase.Columns("M2c3")
            Me.dcM2c4 = MyBase.Columns("M2c4")
            Me.dcM2c5 = MyBase.Columns("M2c5")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProCodFis = MyBase.Columns("ProCodFis")
            Me.dcProStato = MyBase.Columns("ProStato")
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
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)
            Me.dcM2c1 = New DataColumn("M2c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM2c1)
            Me.dcM2c2 = New DataColumn("M2c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM2c2)
            Me.dcM2c3 = New DataColumn("M2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM2c3)
            Me.dcM2c4 = New DataColumn("M2c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM2c4)
            Me.dcM2c5 = New DataColumn("M2c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM2c5.MaxLength = 1
            MyBase.Columns.Add(Me.dcM2c5)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcProCodFis)
            Me.dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProStato)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_668", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        
        Public ReadOnly Property M2c1Column() As DataColumn
            Get
                Return Me.dcM2c1
            End Get
        End Property
        
        Public ReadOnly Property M2c2Column() As DataColumn
            Get
                Return Me.dcM2c2
            End Get
        End Property
        
        Public ReadOnly Property M2c3Column() As DataColumn
            Get
                Return Me.dcM2c3
            End Get
        End Property
        
        Public ReadOnly Property M2c4Column() As DataColumn
            Get
                Return Me.dcM2c4
            End Get
        End Property
        
        Public ReadOnly Property M2c5Column() As DataColumn
            Get
                Return Me.dcM2c5
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return Me.dcProCodFis
            End Get
        End Property
        
        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return Me.dcProStato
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_668Row
            Get
                Return CType(MyBase.Rows(index),_740_668Row)
            End Get
        End Property
        
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_668DataTable
            cln = CType(MyBase.Clone,_740_668DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_668Row() As _740_668Row
            Return CType(MyBase.NewRow,_740_668Row)
        End Function
        
        Public Sub Remove_740_668Row(ByVal row As _740_668Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_668Row(ByVal row As _740_668Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_668Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_668Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_668Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_668Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_668Row
        Inherits DataRowBase
        
        Private dt740_668 As _740_668DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_668 = CType(Me.Table,_740_668DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.FLAGColumn), dt740_668.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.FLAGColumn), value, dt740_668.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.DatVarColumn), dt740_668.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.DatVarColumn), value, dt740_668.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.OraVarColumn), dt740_668.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.OraVarColumn), value, dt740_668.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.FlagEditColumn), dt740_668.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.FlagEditColumn), value, dt740_668.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.ChiavePadreDicColumn), dt740_668.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ChiavePadreDicColumn), value, dt740_668.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.ChiavePadreCustomColumn), dt740_668.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ChiavePadreCustomColumn), value, dt740_668.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.ChiaveCustomColumn), dt740_668.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ChiaveCustomColumn), value, dt740_668.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_M() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_668.Calc_MColumn), dt740_668.Calc_MColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.Calc_MColumn), value, dt740_668.Calc_MColumn.ColumnName)
            End Set
        End Property
        
        Public Property M2c1() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_668.M2c1Column), dt740_668.M2c1Column.ColumnName)
            End Get
            Set
                If Not("0|1|2|3|4|5|6|7|8".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2c1 della tabella 740_668", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me(dt740_668.M2c1Column), value, dt740_668.M2c1Column.ColumnName)
            End Set
        End Property
        
        Public Property M2c2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_668.M2c2Column), dt740_668.M2c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.M2c2Column), value, dt740_668.M2c2Column.ColumnName)
            End Set
        End Property
        
        Public Property M2c3() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_668.M2c3Column), dt740_668.M2c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_668.M2c3Column), value, dt740_668.M2c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M2c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_668.M2c3Column), dt740_668.M2c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M2c4() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_668.M2c4Column), dt740_668.M2c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt740_668.M2c4Column), value, dt740_668.M2c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M2c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_668.M2c4Column), dt740_668.M2c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M2c5() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.M2c5Column), dt740_668.M2c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.M2c5Column), value, dt740_668.M2c5Column.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_668.ProvenienzaColumn), dt740_668.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ProvenienzaColumn), value, dt740_668.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.ProCodFisColumn), dt740_668.ProCodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ProCodFisColumn), value, dt740_668.ProCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_668.ProStatoColumn), dt740_668.ProStatoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.ProStatoColumn), value, dt740_668.ProStatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_668.Sys_NumArcColumn), dt740_668.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.Sys_NumArcColumn), value, dt740_668.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_668.Sys_IdentityColumn), dt740_668.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.Sys_IdentityColumn), value, dt740_668.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_668.Sys_NumDicColumn), dt740_668.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt740_668.Sys_NumDicColumn), value, dt740_668.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

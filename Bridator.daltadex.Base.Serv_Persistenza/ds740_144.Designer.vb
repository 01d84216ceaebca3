Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_144
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_144 As _740_144DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_144")) Is Nothing) Then
                Me.Tables.Add(New _740_144DataTable(ds.Tables("740_144")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_144 = CType(MyBase.Tables("740_144"),_740_144DataTable)
        If (Not (Me.dt740_144) Is Nothing) Then
            Me.dt740_144.InitVars
        End If
    End Sub
    
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_144"
        Me.EnforceConstraints = true
        Me.dt740_144 = New _740_144DataTable
        Me.Tables.Add(Me.dt740_144)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable
        For Each dtb In Me.Tables
            If dtb.GetType Is objtype Then
                Return CType(dtb, DataTableBase)
            End If
            
        Next
        
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_144() As _740_144DataTable
        Get
            Return Me.dt740_144
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_144 = CType(MyBase.Clone,ds740_144)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_144DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadreDic As System.Data.DataColumn
        
        Private dcChiavePadreCustom As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcCalc_M As System.Data.DataColumn
        
        Private dcM31c1 As System.Data.DataColumn
        
        Private dcM31c2 As System.Data.DataColumn
        
        Private dcM31c3 As System.Data.DataColumn
        
        Private dcM31c4 As System.Data.DataColumn
        
        Private dcM31c5 As System.Data.DataColumn
        
        Private dcM31c6 As System.Data.DataColumn
        
        Private dcM31c7 As System.Data.DataColumn
        
        Private dcM31c8 As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_144")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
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
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM31c1 = MyBase.Columns("M31c1")
            Me.dcM31c2 = MyBase.Columns("M31c2")
            Me.dcM31c3 = MyBase.Columns("M31c3")
            Me.dcM31c4 = MyBase.Columns("M31c4")
            Me.dcM31c5 = MyBase.Columns("M31c5")
            Me.dcM31c6 = MyBase.Columns("M31c6")
            Me.dcM31c7 = MyBase.Columns("M31c7")
            Me.dcM31c8 = MyBase.Columns("M31c8")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)
            Me.dcM31c1 = New System.Data.DataColumn("M31c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM31c1.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c1)
            Me.dcM31c2 = New System.Data.DataColumn("M31c2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM31c2.MaxLength = 3
            MyBase.Columns.Add(Me.dcM31c2)
            Me.dcM31c3 = New System.Data.DataColumn("M31c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c3)
            Me.dcM31c4 = New System.Data.DataColumn("M31c4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c4)
            Me.dcM31c5 = New System.Data.DataColumn("M31c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c5)
            Me.dcM31c6 = New System.Data.DataColumn("M31c6", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM31c6.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c6)
            Me.dcM31c7 = New System.Data.DataColumn("M31c7", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM31c7.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c7)
            Me.dcM31c8 = New System.Data.DataColumn("M31c8", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c8)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Dim uc(4) As System.Data.DataColumn
            uc(0) = Me.dcChiavePadreDic
            uc(1) = Me.dcChiavePadreCustom
            uc(2) = Me.dcChiaveCustom
            uc(3) = Me.dcSys_NumArc
            uc(4) = Me.dcSys_Identity
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_144", uc, true))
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
        
        Public ReadOnly Property Calc_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        
        Public ReadOnly Property M31c1Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c1
            End Get
        End Property
        
        Public ReadOnly Property M31c2Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c2
            End Get
        End Property
        
        Public ReadOnly Property M31c3Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c3
            End Get
        End Property
        
        Public ReadOnly Property M31c4Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c4
            End Get
        End Property
        
        Public ReadOnly Property M31c5Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c5
            End Get
        End Property
        
        Public ReadOnly Property M31c6Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c6
            End Get
        End Property
        
        Public ReadOnly Property M31c7Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c7
            End Get
        End Property
        
        Public ReadOnly Property M31c8Column() As System.Data.DataColumn
            Get
                Return Me.dcM31c8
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_144Row
            Get
                Return CType(MyBase.Rows(index),_740_144Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_144DataTable = CType(MyBase.Clone,_740_144DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_144Row() As _740_144Row
            Return CType(MyBase.NewRow,_740_144Row)
        End Function
        
        Public Sub Remove_740_144Row(ByVal row As _740_144Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_144Row(ByVal row As _740_144Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_144Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_144Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_144Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_144Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_144Row
        Inherits DataRowBase
        
        Private dt740_144 As _740_144DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_144 = CType(Me.Table,_740_144DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.FLAGColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.FLAGColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.FLAGColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.DatVarColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.DatVarColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.DatVarColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.OraVarColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.OraVarColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.OraVarColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.FlagEditColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.FlagEditColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.FlagEditColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiavePadreDicColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiavePadreDicColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.ChiavePadreDicColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiavePadreCustomColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiavePadreCustomColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.ChiavePadreCustomColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiaveCustomColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.ChiaveCustomColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.ChiaveCustomColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property Calc_M() As Short
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.Calc_MColumn
                Dim obj As Object = Me(c)
                Dim ris As Short = MyBase.GetFieldShort(obj, Me.dt740_144.Calc_MColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                If (("0|1").Contains(value.ToString) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_144",value.ToString))
                Else
                    Dim c As System.Data.DataColumn = Me.dt740_144.Calc_MColumn
                    Dim obj As Object = Me(c)
                    MyBase.SetField(obj, value, Me.dt740_144.Calc_MColumn.ColumnName)
                    Me(c) = obj
                End If
            End Set
        End Property
        
        Public Property M31c1() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c1Column
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.M31c1Column.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |A|B|C|D|E|F|G|H|I|J".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M31c1 della tabella 740_144",value.ToString))
                Else
                    Dim c As System.Data.DataColumn = Me.dt740_144.M31c1Column
                    Dim obj As Object = Me(c)
                    MyBase.SetField(obj, value, Me.dt740_144.M31c1Column.ColumnName)
                    Me(c) = obj
                End If
            End Set
        End Property
        
        Public Property M31c2() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c2Column
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.M31c2Column.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c2Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c2Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property M31c3() As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c3Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c3Column.ColumnName, false)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c3Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c3Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public ReadOnly Property M31c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c3Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
        End Property
        
        Public Property M31c4() As Decimal
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c4Column
                Dim obj As Object = Me(c)
                Dim ris As Decimal = MyBase.GetFieldDec(obj, Me.dt740_144.M31c4Column.ColumnName, false)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c4Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c4Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public ReadOnly Property M31c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c4Column
                Dim obj As Object = Me(c)
                Dim ris As Decimal = MyBase.GetFieldDec(obj, Me.dt740_144.M31c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
        End Property
        
        Public Property M31c5() As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c5Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c5Column.ColumnName, false)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c5Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c5Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public ReadOnly Property M31c5(ByVal bolNegative As Boolean) As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c5Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
        End Property
        
        Public Property M31c6() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c6Column
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.M31c6Column.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c6Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c6Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property M31c7() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c7Column
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.M31c7Column.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c7Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c7Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property M31c8() As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c8Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c8Column.ColumnName, false)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c8Column
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.M31c8Column.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public ReadOnly Property M31c8(ByVal bolNegative As Boolean) As Long
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.M31c8Column
                Dim obj As Object = Me(c)
                Dim ris As Long = MyBase.GetFieldlong(obj, Me.dt740_144.M31c8Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_NumArcColumn
                Dim obj As Object = Me(c)
                Dim ris As String = MyBase.GetFieldString(obj, Me.dt740_144.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_NumArcColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.Sys_NumArcColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_IdentityColumn
                Dim obj As Object = Me(c)
                Dim ris As Integer = MyBase.GetFieldInt(obj, Me.dt740_144.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_IdentityColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.Sys_IdentityColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_NumDicColumn
                Dim obj As Object = Me(c)
                Dim ris As Integer = MyBase.GetFieldInt(obj, Me.dt740_144.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(c), obj) Then Me(c) = obj
                Return ris
            End Get
            Set
                Dim c As System.Data.DataColumn = Me.dt740_144.Sys_NumDicColumn
                Dim obj As Object = Me(c)
                MyBase.SetField(obj, value, Me.dt740_144.Sys_NumDicColumn.ColumnName)
                Me(c) = obj
            End Set
        End Property
    End Class
    
End Class

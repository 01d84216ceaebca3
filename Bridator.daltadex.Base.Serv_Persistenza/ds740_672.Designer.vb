<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_672
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_672 As _740_672DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String

        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet

            ds = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("740_672") Is Nothing) Then
                MyBase.Tables.Add(New _740_672DataTable(ds.Tables("740_672")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_672 = CType(MyBase.Tables("740_672"), _740_672DataTable)
        If Not dt740_672 Is Nothing Then
            dt740_672.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_672"
        MyBase.EnforceConstraints = True

        dt740_672 = New _740_672DataTable
        MyBase.Tables.Add(dt740_672)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim obj As System.Data.DataTable

        For Each obj In MyBase.Tables
            If Object.Equals(obj.GetType, objtype) Then
                Return CType(obj, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_672() As _740_672DataTable
        Get
            Return dt740_672
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_672 = CType(MyBase.Clone, ds740_672)

        cln.InitVars()

        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_672DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_M As System.Data.DataColumn
        Private dcM5c1Cod As System.Data.DataColumn
        Private dcM5c2 As System.Data.DataColumn
        Private dcM5c3 As System.Data.DataColumn
        Private dcM5c4 As System.Data.DataColumn
        Private dcM5c5 As System.Data.DataColumn
        Private dcM5c6 As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_672")

            Me.InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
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
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcM5c1Cod = MyBase.Columns("M5c1Cod")
            dcM5c2 = MyBase.Columns("M5c2")
            dcM5c3 = MyBase.Columns("M5c3")
            dcM5c4 = MyBase.Columns("M5c4")
            dcM5c5 = MyBase.Columns("M5c5")
            dcM5c6 = MyBase.Columns("M5c6")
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
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcM5c1Cod = New System.Data.DataColumn("M5c1Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c1Cod)
            dcM5c2 = New System.Data.DataColumn("M5c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c2)
            dcM5c3 = New System.Data.DataColumn("M5c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c3)
            dcM5c4 = New System.Data.DataColumn("M5c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c4)
            dcM5c5 = New System.Data.DataColumn("M5c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c5)
            dcM5c6 = New System.Data.DataColumn("M5c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM5c6.MaxLength = 1
            MyBase.Columns.Add(dcM5c6)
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
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_672", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M5c1CodColumn() As DataColumn
            Get
                Return dcM5c1Cod
            End Get
        End Property

        Public ReadOnly Property M5c2Column() As DataColumn
            Get
                Return dcM5c2
            End Get
        End Property

        Public ReadOnly Property M5c3Column() As DataColumn
            Get
                Return dcM5c3
            End Get
        End Property

        Public ReadOnly Property M5c4Column() As DataColumn
            Get
                Return dcM5c4
            End Get
        End Property

        Public ReadOnly Property M5c5Column() As DataColumn
            Get
                Return dcM5c5
            End Get
        End Property

        Public ReadOnly Property M5c6Column() As DataColumn
            Get
                Return dcM5c6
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

        Public ReadOnly Property Count As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_672Row
            Get
                Return CType(MyBase.Rows(index), _740_672Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_672DataTable = CType(MyBase.Clone, _740_672DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_740_672Row() As _740_672Row
            Return CType(MyBase.NewRow, _740_672Row)
        End Function

        Public Sub Remove_740_672Row(ByVal row As _740_672Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_672Row(ByVal row As _740_672Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_672Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_672Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_672Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_672Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_672Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_672 As _740_672DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_672 = CType(MyBase.Table, _740_672DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.FLAGColumn), dt740_672.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.FLAGColumn), Value, dt740_672.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.DatVarColumn), dt740_672.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.DatVarColumn), Value, dt740_672.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.OraVarColumn), dt740_672.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.OraVarColumn), Value, dt740_672.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.FlagEditColumn), dt740_672.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.FlagEditColumn), Value, dt740_672.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.ChiavePadreDicColumn), dt740_672.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.ChiavePadreDicColumn), Value, dt740_672.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.ChiavePadreCustomColumn), dt740_672.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.ChiavePadreCustomColumn), Value, dt740_672.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.ChiaveCustomColumn), dt740_672.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.ChiaveCustomColumn), Value, dt740_672.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_672.Calc_MColumn), dt740_672.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(MyBase.Item(dt740_672.Calc_MColumn), Value, dt740_672.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property M5c1Cod() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_672.M5c1CodColumn), dt740_672.M5c1CodColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M5c1Cod della tabella 740_672", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_672.M5c1CodColumn), Value, dt740_672.M5c1CodColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M5c2() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_672.M5c2Column), dt740_672.M5c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(MyBase.Item(dt740_672.M5c2Column), Value, dt740_672.M5c2Column.ColumnName)
            End Set
        End Property

        Public Property M5c3() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c3Column), dt740_672.M5c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_672.M5c3Column), Value, dt740_672.M5c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M5c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c3Column), dt740_672.M5c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c4() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c4Column), dt740_672.M5c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_672.M5c4Column), Value, dt740_672.M5c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M5c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c4Column), dt740_672.M5c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c5() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c5Column), dt740_672.M5c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_672.M5c5Column), Value, dt740_672.M5c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M5c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_672.M5c5Column), dt740_672.M5c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c6() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.M5c6Column), dt740_672.M5c6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.M5c6Column), Value, dt740_672.M5c6Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_672.Sys_NumArcColumn), dt740_672.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_672.Sys_NumArcColumn), Value, dt740_672.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_672.Sys_IdentityColumn), dt740_672.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_672.Sys_IdentityColumn), Value, dt740_672.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_672.Sys_NumDicColumn), dt740_672.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_672.Sys_NumDicColumn), Value, dt740_672.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

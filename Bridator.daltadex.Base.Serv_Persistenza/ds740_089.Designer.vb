Option Strict On
Option Explicit On


<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class ds740_089
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_089 As _740_089DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New( _
                  ByVal info As System.Runtime.Serialization.SerializationInfo, _
                  ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim xSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (xSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xSchema)))
            If ds.Tables("740_089") IsNot Nothing Then _
                Me.Tables.Add(New _740_089DataTable(ds.Tables("740_089")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
        dt740_089 = CType(MyBase.Tables("740_089"), _740_089DataTable)
        If dt740_089 IsNot Nothing Then dt740_089.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_089"
        Me.EnforceConstraints = True

        dt740_089 = New _740_089DataTable
        Me.Tables.Add(dt740_089)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables
            If Object.Equals(tab.GetType(), objtype) Then Return CType(tab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_089() As _740_089DataTable
        Get
            Return dt740_089
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_089 = CType(MyBase.Clone, ds740_089)
        cln.InitVars()
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_089DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM3c1Cod As DataColumn
        Private dcM3c2 As DataColumn
        Private dcM3c3 As DataColumn
        Private dcM3c4 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_089")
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

        Friend Shadows Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcM3c1Cod = MyBase.Columns("M3c1Cod")
            dcM3c2 = MyBase.Columns("M3c2")
            dcM3c3 = MyBase.Columns("M3c3")
            dcM3c4 = MyBase.Columns("M3c4")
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
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcM3c1Cod = New DataColumn("M3c1Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c1Cod)
            dcM3c2 = New DataColumn("M3c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c2)
            dcM3c3 = New DataColumn("M3c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c3)
            dcM3c4 = New DataColumn("M3c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM3c4.MaxLength = 1
            MyBase.Columns.Add(dcM3c4)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_089", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property M3c1CodColumn() As DataColumn
            Get
                Return dcM3c1Cod
            End Get
        End Property

        Public ReadOnly Property M3c2Column() As DataColumn
            Get
                Return dcM3c2
            End Get
        End Property

        Public ReadOnly Property M3c3Column() As DataColumn
            Get
                Return dcM3c3
            End Get
        End Property

        Public ReadOnly Property M3c4Column() As DataColumn
            Get
                Return dcM3c4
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_089Row
            Get
                Return CType(Me.Rows(index), _740_089Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_089DataTable = CType(MyBase.Clone, _740_089DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_089Row() As _740_089Row
            Return CType(Me.NewRow, _740_089Row)
        End Function

        Public Sub Remove_740_089Row(ByVal row As _740_089Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_089Row(ByVal row As _740_089Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_089Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_089Row)
        End Function

        Public Function FindByKey( _
                                  ByVal ChiavePadreDic As String, _
                          ByVal ChiavePadreCustom As String, _
                          ByVal ChiaveCustom As String, _
                          ByVal Sys_NumArc As String, _
                          ByVal Sys_Identity As Int32) _
                          As _740_089Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_089Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_089Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_089 As _740_089DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_089 = CType(MyBase.Table, _740_089DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim val As Object = Me(dt740_089.FLAGColumn)
                Dim ret As String = GetFieldString(val, dt740_089.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.FLAGColumn), val) Then Me(dt740_089.FLAGColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.FLAGColumn)
                SetField(val, value, dt740_089.FLAGColumn.ColumnName)
                Me(dt740_089.FLAGColumn) = val
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim val As Object = Me(dt740_089.DatVarColumn)
                Dim ret As String = GetFieldString(val, dt740_089.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.DatVarColumn), val) Then Me(dt740_089.DatVarColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.DatVarColumn)
                SetField(val, value, dt740_089.DatVarColumn.ColumnName)
                Me(dt740_089.DatVarColumn) = val
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim val As Object = Me(dt740_089.OraVarColumn)
                Dim ret As String = GetFieldString(val, dt740_089.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.OraVarColumn), val) Then Me(dt740_089.OraVarColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.OraVarColumn)
                SetField(val, value, dt740_089.OraVarColumn.ColumnName)
                Me(dt740_089.OraVarColumn) = val
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim val As Object = Me(dt740_089.FlagEditColumn)
                Dim ret As String = GetFieldString(val, dt740_089.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.FlagEditColumn), val) Then Me(dt740_089.FlagEditColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.FlagEditColumn)
                SetField(val, value, dt740_089.FlagEditColumn.ColumnName)
                Me(dt740_089.FlagEditColumn) = val
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim val As Object = Me(dt740_089.ChiavePadreDicColumn)
                Dim ret As String = GetFieldString(val, dt740_089.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.ChiavePadreDicColumn), val) Then Me(dt740_089.ChiavePadreDicColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.ChiavePadreDicColumn)
                SetField(val, value, dt740_089.ChiavePadreDicColumn.ColumnName)
                Me(dt740_089.ChiavePadreDicColumn) = val
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim val As Object = Me(dt740_089.ChiavePadreCustomColumn)
                Dim ret As String = GetFieldString(val, dt740_089.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.ChiavePadreCustomColumn), val) Then Me(dt740_089.ChiavePadreCustomColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.ChiavePadreCustomColumn)
                SetField(val, value, dt740_089.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_089.ChiavePadreCustomColumn) = val
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim val As Object = Me(dt740_089.ChiaveCustomColumn)
                Dim ret As String = GetFieldString(val, dt740_089.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.ChiaveCustomColumn), val) Then Me(dt740_089.ChiaveCustomColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.ChiaveCustomColumn)
                SetField(val, value, dt740_089.ChiaveCustomColumn.ColumnName)
                Me(dt740_089.ChiaveCustomColumn) = val
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Dim val As Object = Me(dt740_089.Calc_MColumn)
                Dim ret As Int16 = GetFieldShort(val, dt740_089.Calc_MColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.Calc_MColumn), val) Then Me(dt740_089.Calc_MColumn) = val
                Return ret
            End Get
            Set(value As Int16)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_089", value.ToString))
                Else
                    Dim val As Object = Me(dt740_089.Calc_MColumn)
                    SetField(val, value, dt740_089.Calc_MColumn.ColumnName)
                    Me(dt740_089.Calc_MColumn) = val
                End If
            End Set
        End Property

        Public Property M3c1Cod() As Int16
            Get
                Dim val As Object = Me(dt740_089.M3c1CodColumn)
                Dim ret As Int16 = GetFieldShort(val, dt740_089.M3c1CodColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.M3c1CodColumn), val) Then Me(dt740_089.M3c1CodColumn) = val
                Return ret
            End Get
            Set(value As Int16)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3c1Cod della tabella 740_089", value.ToString))
                Else
                    Dim val As Object = Me(dt740_089.M3c1CodColumn)
                    SetField(val, value, dt740_089.M3c1CodColumn.ColumnName)
                    Me(dt740_089.M3c1CodColumn) = val
                End If
            End Set
        End Property

        Public Property M3c2() As Int16
            Get
                Dim val As Object = Me(dt740_089.M3c2Column)
                Dim ret As Int16 = GetFieldShort(val, dt740_089.M3c2Column.ColumnName)
                If Not Object.Equals(Me(dt740_089.M3c2Column), val) Then Me(dt740_089.M3c2Column) = val
                Return ret
            End Get
            Set(value As Int16)
                Dim val As Object = Me(dt740_089.M3c2Column)
                SetField(val, value, dt740_089.M3c2Column.ColumnName)
                Me(dt740_089.M3c2Column) = val
            End Set
        End Property

        Public Property M3c3() As Int64
            Get
                Dim val As Object = Me(dt740_089.M3c3Column)
                Dim ret As Int64 = GetFieldlong(val, dt740_089.M3c3Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_089.M3c3Column), val) Then Me(dt740_089.M3c3Column) = val
                Return ret
            End Get
            Set(value As Int64)
                Dim val As Object = Me(dt740_089.M3c3Column)
                SetField(val, value, dt740_089.M3c3Column.ColumnName)
                Me(dt740_089.M3c3Column) = val
            End Set
        End Property

        Public ReadOnly Property M3c3(ByVal bolNegative As Boolean) As Int64
            Get
                Dim val As Object = Me(dt740_089.M3c3Column)
                Dim ret As Int64 = GetFieldlong(val, dt740_089.M3c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_089.M3c3Column), val) Then Me(dt740_089.M3c3Column) = val
                Return ret
            End Get
        End Property

        Public Property M3c4() As String
            Get
                Dim val As Object = Me(dt740_089.M3c4Column)
                Dim ret As String = GetFieldString(val, dt740_089.M3c4Column.ColumnName)
                If Not Object.Equals(Me(dt740_089.M3c4Column), val) Then Me(dt740_089.M3c4Column) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.M3c4Column)
                SetField(val, value, dt740_089.M3c4Column.ColumnName)
                Me(dt740_089.M3c4Column) = val
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim val As Object = Me(dt740_089.Sys_NumArcColumn)
                Dim ret As String = GetFieldString(val, dt740_089.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.Sys_NumArcColumn), val) Then Me(dt740_089.Sys_NumArcColumn) = val
                Return ret
            End Get
            Set(value As String)
                Dim val As Object = Me(dt740_089.Sys_NumArcColumn)
                SetField(val, value, dt740_089.Sys_NumArcColumn.ColumnName)
                Me(dt740_089.Sys_NumArcColumn) = val
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim val As Object = Me(dt740_089.Sys_IdentityColumn)
                Dim ret As Int32 = GetFieldInt(val, dt740_089.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.Sys_IdentityColumn), val) Then Me(dt740_089.Sys_IdentityColumn) = val
                Return ret
            End Get
            Set(value As Int32)
                Dim val As Object = Me(dt740_089.Sys_IdentityColumn)
                SetField(val, value, dt740_089.Sys_IdentityColumn.ColumnName)
                Me(dt740_089.Sys_IdentityColumn) = val
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Dim val As Object = Me(dt740_089.Sys_NumDicColumn)
                Dim ret As Int32 = GetFieldInt(val, dt740_089.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_089.Sys_NumDicColumn), val) Then Me(dt740_089.Sys_NumDicColumn) = val
                Return ret
            End Get
            Set(value As Int32)
                Dim val As Object = Me(dt740_089.Sys_NumDicColumn)
                SetField(val, value, dt740_089.Sys_NumDicColumn.ColumnName)
                Me(dt740_089.Sys_NumDicColumn) = val
            End Set
        End Property

    End Class

End Class

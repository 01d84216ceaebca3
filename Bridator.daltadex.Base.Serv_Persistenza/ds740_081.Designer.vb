Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_081
    Inherits DataSetBase
    Private dt740_081 As _740_081DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

#Region " Costruttore/Serializzazione specializzati "

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim sSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (sSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(sSchema)))
            If Not (ds.Tables("740_081") Is Nothing) Then
                Me.Tables.Add(New _740_081DataTable(ds.Tables("740_081")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

#End Region

    Friend Sub InitVars()
        Me.dt740_081 = CType(Me.Tables("740_081"), _740_081DataTable)
        If Not (Me.dt740_081 Is Nothing) Then Me.dt740_081.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_081"
        Me.EnforceConstraints = True

        Me.dt740_081 = New _740_081DataTable
        Me.Tables.Add(dt740_081)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dtbl As System.Data.DataTable
        For Each dtbl In Me.Tables
            If Object.Equals(dtbl.GetType, objtype) Then
                Return dtbl
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_081() As _740_081DataTable
        Get
            Return Me.dt740_081
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_081 = CType(MyBase.Clone, ds740_081)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_081DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_X As System.Data.DataColumn
        Private dcX_Trib As System.Data.DataColumn
        Private dcX_Ecc As System.Data.DataColumn
        Private dcX_Imp As System.Data.DataColumn
        Private dcX_Rimb As System.Data.DataColumn
        Private dcX_Comp As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_081")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        'Table: 740_081
        '      FLAG: String
        '      DatVar: String
        '      OraVar: String
        '      FlagEdit: String
        '      ChiavePadreDic: String - PK
        '      ChiavePadreCustom: String - PK
        '      ChiaveCustom: String - PK
        '      Calc_X: Int16
        '      X_Trib: String - PK
        '      X_Ecc: Int64
        '      X_Imp: Int64
        '      X_Rimb: Int64
        '      X_Comp: Int64
        '      Sys_NumArc: String(3)
        '      Sys_Identity: Int32
        '      Sys_NumDic: Int32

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
            Me.dcCalc_X = MyBase.Columns("Calc_X")
            Me.dcX_Trib = MyBase.Columns("X_Trib")
            Me.dcX_Ecc = MyBase.Columns("X_Ecc")
            Me.dcX_Imp = MyBase.Columns("X_Imp")
            Me.dcX_Rimb = MyBase.Columns("X_Rimb")
            Me.dcX_Comp = MyBase.Columns("X_Comp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_X = New System.Data.DataColumn("Calc_X", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_X)
            Me.dcX_Trib = New System.Data.DataColumn("X_Trib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcX_Trib.MaxLength = 4
            Me.dcX_Trib.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcX_Trib)
            Me.dcX_Ecc = New System.Data.DataColumn("X_Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX_Ecc)
            Me.dcX_Imp = New System.Data.DataColumn("X_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX_Imp)
            Me.dcX_Rimb = New System.Data.DataColumn("X_Rimb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX_Rimb)
            Me.dcX_Comp = New System.Data.DataColumn("X_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX_Comp)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_081", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property Calc_XColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property

        Public ReadOnly Property X_TribColumn() As System.Data.DataColumn
            Get
                Return Me.dcX_Trib
            End Get
        End Property

        Public ReadOnly Property X_EccColumn() As System.Data.DataColumn
            Get
                Return Me.dcX_Ecc
            End Get
        End Property

        Public ReadOnly Property X_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcX_Imp
            End Get
        End Property

        Public ReadOnly Property X_RimbColumn() As System.Data.DataColumn
            Get
                Return Me.dcX_Rimb
            End Get
        End Property

        Public ReadOnly Property X_CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcX_Comp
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
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_081Row
            Get
                Return CType(Me.Rows(index), _740_081Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_081DataTable = CType(MyBase.Clone, _740_081DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_081Row() As _740_081Row
            Return CType(Me.NewRow, _740_081Row)
        End Function

        Public Sub Remove_740_081Row(ByVal row As _740_081Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_081Row(ByVal row As _740_081Row)
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_081Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_081Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_081Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_081Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_081Row
        Inherits DataRowBase

        Private dt740_081 As _740_081DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_081 = CType(Me.Table, _740_081DataTable)
        End Sub

        '      FLAG: String
        '      DatVar: String
        '      OraVar: String
        '      FlagEdit: String
        '      ChiavePadreDic: String - PK
        '      ChiavePadreCustom: String - PK
        '      ChiaveCustom: String - PK
        '      Calc_X: Int16
        '      X_Trib: String - PK
        '      X_Ecc: Int64
        '      X_Imp: Int64
        '      X_Rimb: Int64
        '      X_Comp: Int64
        '      Sys_NumArc: String(3)
        '      Sys_Identity: Int32
        '      Sys_NumDic: Int32

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.FLAGColumn), dt740_081.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.FLAGColumn), Value, dt740_081.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.DatVarColumn), dt740_081.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.DatVarColumn), Value, dt740_081.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.OraVarColumn), dt740_081.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.OraVarColumn), Value, dt740_081.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.FlagEditColumn), dt740_081.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.FlagEditColumn), Value, dt740_081.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.ChiavePadreDicColumn), dt740_081.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.ChiavePadreDicColumn), Value, dt740_081.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.ChiavePadreCustomColumn), dt740_081.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.ChiavePadreCustomColumn), Value, dt740_081.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.ChiaveCustomColumn), dt740_081.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.ChiaveCustomColumn), Value, dt740_081.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_X() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_081.Calc_XColumn), dt740_081.Calc_XColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_081.Calc_XColumn), Value, dt740_081.Calc_XColumn.ColumnName)
            End Set
        End Property

        Public Property X_Trib() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.X_TribColumn), dt740_081.X_TribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.X_TribColumn), Value, dt740_081.X_TribColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_EccColumn), dt740_081.X_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_081.X_EccColumn), Value, dt740_081.X_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_EccColumn), dt740_081.X_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Imp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_ImpColumn), dt740_081.X_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_081.X_ImpColumn), Value, dt740_081.X_ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_ImpColumn), dt740_081.X_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_RimbColumn), dt740_081.X_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_081.X_RimbColumn), Value, dt740_081.X_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_RimbColumn), dt740_081.X_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Comp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_CompColumn), dt740_081.X_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_081.X_CompColumn), Value, dt740_081.X_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_081.X_CompColumn), dt740_081.X_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_081.Sys_NumArcColumn), dt740_081.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_081.Sys_NumArcColumn), Value, dt740_081.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_081.Sys_IdentityColumn), dt740_081.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_081.Sys_IdentityColumn), Value, dt740_081.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_081.Sys_NumDicColumn), dt740_081.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_081.Sys_NumDicColumn), Value, dt740_081.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

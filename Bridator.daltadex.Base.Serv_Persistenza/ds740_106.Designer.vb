Option Strict Off
Option Explicit On

Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_106
    Inherits DataSetBase

    Private dt740_106 As _740_106DataTable

#Region "Costruttore"

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_106") Is Nothing) Then
                Tables.Add(New _740_106DataTable(ds.Tables("740_106")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

#End Region

    Friend Sub InitVars()
        dt740_106 = Me.Tables.Item("740_106")
        If dt740_106 IsNot Nothing Then
            dt740_106.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_106"
        EnforceConstraints = True

        dt740_106 = New _740_106DataTable
        Tables.Add(dt740_106)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tabella As DataTable In Me.Tables
            If Object.Equals(tabella.GetType, objtype) Then
                Return CType(tabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#Region "Tabella: 740_106 "
    Public ReadOnly Property _740_106() As _740_106DataTable
        Get
            Return dt740_106
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_106DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Dichiarazione campi DataTable"
        ' Dichiarazione colonne
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcW6TotImpDov As DataColumn
        Private dcW6EccDicPre As DataColumn
        Private dcW6EccComF24 As DataColumn
        Private dcW6AccVer As DataColumn
        Private dcW6ImpDeb As DataColumn
        Private dcW6ImpCre As DataColumn
        Private dcW7TotImpDov As DataColumn
        Private dcW7EccDicPre As DataColumn
        Private dcW7EccComF24 As DataColumn
        Private dcW7AccVer As DataColumn
        Private dcW7ImpDeb As DataColumn
        Private dcW7ImpCre As DataColumn
        Private dcNumMod_W1W5 As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcW8TotImpDov As DataColumn
        Private dcW8EccDicPre As DataColumn
        Private dcW8EccComF24 As DataColumn
        Private dcW8AccVer As DataColumn
        Private dcW8ImpDeb As DataColumn
        Private dcW8ImpCre As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttore"
        Friend Sub New()
            MyBase.New("740_106")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
#End Region

#Region "Inizializzazione"
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns.Item("FLAG")
            dcDatVar = MyBase.Columns.Item("DatVar")
            dcOraVar = MyBase.Columns.Item("OraVar")
            dcFlagEdit = MyBase.Columns.Item("FlagEdit")
            dcChiavePadre = MyBase.Columns.Item("ChiavePadre")
            dcChiaveCustom = MyBase.Columns.Item("ChiaveCustom")
            dcCalcolo = MyBase.Columns.Item("Calcolo")
            dcW6TotImpDov = MyBase.Columns.Item("W6TotImpDov")
            dcW6EccDicPre = MyBase.Columns.Item("W6EccDicPre")
            dcW6EccComF24 = MyBase.Columns.Item("W6EccComF24")
            dcW6AccVer = MyBase.Columns.Item("W6AccVer")
            dcW6ImpDeb = MyBase.Columns.Item("W6ImpDeb")
            dcW6ImpCre = MyBase.Columns.Item("W6ImpCre")
            dcW7TotImpDov = MyBase.Columns.Item("W7TotImpDov")
            dcW7EccDicPre = MyBase.Columns.Item("W7EccDicPre")
            dcW7EccComF24 = MyBase.Columns.Item("W7EccComF24")
            dcW7AccVer = MyBase.Columns.Item("W7AccVer")
            dcW7ImpDeb = MyBase.Columns.Item("W7ImpDeb")
            dcW7ImpCre = MyBase.Columns.Item("W7ImpCre")
            dcNumMod_W1W5 = MyBase.Columns.Item("NumMod_W1W5")
            dcForzaQuadro = MyBase.Columns.Item("ForzaQuadro")
            dcW8TotImpDov = MyBase.Columns.Item("W8TotImpDov")
            dcW8EccDicPre = MyBase.Columns.Item("W8EccDicPre")
            dcW8EccComF24 = MyBase.Columns.Item("W8EccComF24")
            dcW8AccVer = MyBase.Columns.Item("W8AccVer")
            dcW8ImpDeb = MyBase.Columns.Item("W8ImpDeb")
            dcW8ImpCre = MyBase.Columns.Item("W8ImpCre")
            dcSys_NumArc = MyBase.Columns.Item("Sys_NumArc")
            dcSys_Identity = MyBase.Columns.Item("Sys_Identity")
            dcSys_NumDic = MyBase.Columns.Item("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcW6TotImpDov = New DataColumn("W6TotImpDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6TotImpDov)

            dcW6EccDicPre = New DataColumn("W6EccDicPre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6EccDicPre)

            dcW6EccComF24 = New DataColumn("W6EccComF24", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6EccComF24)

            dcW6AccVer = New DataColumn("W6AccVer", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6AccVer)

            dcW6ImpDeb = New DataColumn("W6ImpDeb", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6ImpDeb)

            dcW6ImpCre = New DataColumn("W6ImpCre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW6ImpCre)

            dcW7TotImpDov = New DataColumn("W7TotImpDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7TotImpDov)

            dcW7EccDicPre = New DataColumn("W7EccDicPre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7EccDicPre)

            dcW7EccComF24 = New DataColumn("W7EccComF24", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7EccComF24)

            dcW7AccVer = New DataColumn("W7AccVer", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7AccVer)

            dcW7ImpDeb = New DataColumn("W7ImpDeb", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7ImpDeb)

            dcW7ImpCre = New DataColumn("W7ImpCre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW7ImpCre)

            dcNumMod_W1W5 = New DataColumn("NumMod_W1W5", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumMod_W1W5)

            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(dcForzaQuadro)

            dcW8TotImpDov = New DataColumn("W8TotImpDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8TotImpDov)

            dcW8EccDicPre = New DataColumn("W8EccDicPre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8EccDicPre)

            dcW8EccComF24 = New DataColumn("W8EccComF24", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8EccComF24)

            dcW8AccVer = New DataColumn("W8AccVer", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8AccVer)

            dcW8ImpDeb = New DataColumn("W8ImpDeb", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8ImpDeb)

            dcW8ImpCre = New DataColumn("W8ImpCre", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcW8ImpCre)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim arPK(2) As DataColumn
            arPK(0) = dcChiavePadre
            arPK(1) = dcChiaveCustom
            arPK(2) = dcSys_NumArc
            Dim Constraint As New UniqueConstraint("Uqc740_106", arPK, True)
            MyBase.Constraints.Add(Constraint)

        End Sub

#End Region

#Region "Proprieta' delle colonne"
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
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property W6TotImpDovColumn() As DataColumn
            Get
                Return dcW6TotImpDov
            End Get
        End Property
        Public ReadOnly Property W6EccDicPreColumn() As DataColumn
            Get
                Return dcW6EccDicPre
            End Get
        End Property
        Public ReadOnly Property W6EccComF24Column() As DataColumn
            Get
                Return dcW6EccComF24
            End Get
        End Property
        Public ReadOnly Property W6AccVerColumn() As DataColumn
            Get
                Return dcW6AccVer
            End Get
        End Property
        Public ReadOnly Property W6ImpDebColumn() As DataColumn
            Get
                Return dcW6ImpDeb
            End Get
        End Property
        Public ReadOnly Property W6ImpCreColumn() As DataColumn
            Get
                Return dcW6ImpCre
            End Get
        End Property
        Public ReadOnly Property W7TotImpDovColumn() As DataColumn
            Get
                Return dcW7TotImpDov
            End Get
        End Property
        Public ReadOnly Property W7EccDicPreColumn() As DataColumn
            Get
                Return dcW7EccDicPre
            End Get
        End Property
        Public ReadOnly Property W7EccComF24Column() As DataColumn
            Get
                Return dcW7EccComF24
            End Get
        End Property
        Public ReadOnly Property W7AccVerColumn() As DataColumn
            Get
                Return dcW7AccVer
            End Get
        End Property
        Public ReadOnly Property W7ImpDebColumn() As DataColumn
            Get
                Return dcW7ImpDeb
            End Get
        End Property
        Public ReadOnly Property W7ImpCreColumn() As DataColumn
            Get
                Return dcW7ImpCre
            End Get
        End Property
        Public ReadOnly Property NumMod_W1W5Column() As DataColumn
            Get
                Return dcNumMod_W1W5
            End Get
        End Property
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property
        Public ReadOnly Property W8TotImpDovColumn() As DataColumn
            Get
                Return dcW8TotImpDov
            End Get
        End Property
        Public ReadOnly Property W8EccDicPreColumn() As DataColumn
            Get
                Return dcW8EccDicPre
            End Get
        End Property
        Public ReadOnly Property W8EccComF24Column() As DataColumn
            Get
                Return dcW8EccComF24
            End Get
        End Property
        Public ReadOnly Property W8AccVerColumn() As DataColumn
            Get
                Return dcW8AccVer
            End Get
        End Property
        Public ReadOnly Property W8ImpDebColumn() As DataColumn
            Get
                Return dcW8ImpDeb
            End Get
        End Property
        Public ReadOnly Property W8ImpCreColumn() As DataColumn
            Get
                Return dcW8ImpCre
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_106Row
            Get
                Return CType(Rows(index), _740_106Row)
            End Get
        End Property

#End Region

#Region "Clone, New, Remove, Add, Get, Merge"
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_106DataTable = CType(MyBase.Clone, _740_106DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_106Row() As _740_106Row
            Return CType(Me.NewRow, _740_106Row)
        End Function

        Public Sub Remove_740_106Row(ByVal row As _740_106Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_106Row(ByVal row As _740_106Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_106Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_106Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_106Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_106Row)
        End Function

#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_106Row
        Inherits DataRowBase

#Region "Dichiarazione Campi DataRow"
        Private dt740_106 As _740_106DataTable
#End Region

#Region "Costruttore"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_106 = CType(Me.Table, _740_106DataTable)
        End Sub

#End Region

#Region "Proprieat' delle colonne"
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_106.FLAGColumn), dt740_106.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.FLAGColumn), Value, dt740_106.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_106.DatVarColumn), dt740_106.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.DatVarColumn), Value, dt740_106.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_106.OraVarColumn), dt740_106.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.OraVarColumn), Value, dt740_106.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_106.FlagEditColumn), dt740_106.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.FlagEditColumn), Value, dt740_106.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_106.ChiavePadreColumn), dt740_106.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.ChiavePadreColumn), Value, dt740_106.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_106.ChiaveCustomColumn), dt740_106.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.ChiaveCustomColumn), Value, dt740_106.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_106.CalcoloColumn), dt740_106.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_106", Value.ToString))
                Else
                    SetField(Me(dt740_106.CalcoloColumn), Value, dt740_106.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property W6TotImpDov() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6TotImpDovColumn), dt740_106.W6TotImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6TotImpDovColumn), Value, dt740_106.W6TotImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6TotImpDov(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6TotImpDovColumn), dt740_106.W6TotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W6EccDicPre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6EccDicPreColumn), dt740_106.W6EccDicPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6EccDicPreColumn), Value, dt740_106.W6EccDicPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6EccDicPre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6EccDicPreColumn), dt740_106.W6EccDicPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W6EccComF24() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6EccComF24Column), dt740_106.W6EccComF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6EccComF24Column), Value, dt740_106.W6EccComF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6EccComF24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6EccComF24Column), dt740_106.W6EccComF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W6AccVer() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6AccVerColumn), dt740_106.W6AccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6AccVerColumn), Value, dt740_106.W6AccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6AccVer(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6AccVerColumn), dt740_106.W6AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W6ImpDeb() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6ImpDebColumn), dt740_106.W6ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6ImpDebColumn), Value, dt740_106.W6ImpDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6ImpDeb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6ImpDebColumn), dt740_106.W6ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W6ImpCre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6ImpCreColumn), dt740_106.W6ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W6ImpCreColumn), Value, dt740_106.W6ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6ImpCre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W6ImpCreColumn), dt740_106.W6ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7TotImpDov() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7TotImpDovColumn), dt740_106.W7TotImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7TotImpDovColumn), Value, dt740_106.W7TotImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7TotImpDov(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7TotImpDovColumn), dt740_106.W7TotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7EccDicPre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7EccDicPreColumn), dt740_106.W7EccDicPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7EccDicPreColumn), Value, dt740_106.W7EccDicPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7EccDicPre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7EccDicPreColumn), dt740_106.W7EccDicPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7EccComF24() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7EccComF24Column), dt740_106.W7EccComF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7EccComF24Column), Value, dt740_106.W7EccComF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7EccComF24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7EccComF24Column), dt740_106.W7EccComF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7AccVer() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7AccVerColumn), dt740_106.W7AccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7AccVerColumn), Value, dt740_106.W7AccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7AccVer(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7AccVerColumn), dt740_106.W7AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7ImpDeb() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7ImpDebColumn), dt740_106.W7ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7ImpDebColumn), Value, dt740_106.W7ImpDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7ImpDeb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7ImpDebColumn), dt740_106.W7ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W7ImpCre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7ImpCreColumn), dt740_106.W7ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W7ImpCreColumn), Value, dt740_106.W7ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W7ImpCre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W7ImpCreColumn), dt740_106.W7ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumMod_W1W5() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_106.NumMod_W1W5Column), dt740_106.NumMod_W1W5Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt740_106.NumMod_W1W5Column), Value, dt740_106.NumMod_W1W5Column.ColumnName)
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(dt740_106.ForzaQuadroColumn), dt740_106.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.ForzaQuadroColumn), Value, dt740_106.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property W8TotImpDov() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8TotImpDovColumn), dt740_106.W8TotImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8TotImpDovColumn), Value, dt740_106.W8TotImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8TotImpDov(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8TotImpDovColumn), dt740_106.W8TotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W8EccDicPre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8EccDicPreColumn), dt740_106.W8EccDicPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8EccDicPreColumn), Value, dt740_106.W8EccDicPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8EccDicPre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8EccDicPreColumn), dt740_106.W8EccDicPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W8EccComF24() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8EccComF24Column), dt740_106.W8EccComF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8EccComF24Column), Value, dt740_106.W8EccComF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8EccComF24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8EccComF24Column), dt740_106.W8EccComF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W8AccVer() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8AccVerColumn), dt740_106.W8AccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8AccVerColumn), Value, dt740_106.W8AccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8AccVer(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8AccVerColumn), dt740_106.W8AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W8ImpDeb() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8ImpDebColumn), dt740_106.W8ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8ImpDebColumn), Value, dt740_106.W8ImpDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8ImpDeb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8ImpDebColumn), dt740_106.W8ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W8ImpCre() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8ImpCreColumn), dt740_106.W8ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_106.W8ImpCreColumn), Value, dt740_106.W8ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W8ImpCre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_106.W8ImpCreColumn), dt740_106.W8ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_106.Sys_NumArcColumn), dt740_106.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_106.Sys_NumArcColumn), Value, dt740_106.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_106.Sys_IdentityColumn), dt740_106.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_106.Sys_IdentityColumn), Value, dt740_106.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_106.Sys_NumDicColumn), dt740_106.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_106.Sys_NumDicColumn), Value, dt740_106.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_106 = CType(MyBase.Clone, ds740_106)
        cln.InitVars()
        Return cln
    End Function

End Class

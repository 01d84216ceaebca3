Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_068
    Inherits DataSetBase

#Region " Variabili dichiarate "
    Private dt740_068 As _740_068DataTable
#End Region

#Region " New "
    Public Sub New()
        MyBase.New()
        'THIS DATASET HAS NO RELATION
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        'Get the schema as string from the serialization info
        Dim schema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not schema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            'create the tables
            If Not ds.Tables("740_068") Is Nothing Then
                Tables.Add(New _740_068DataTable(ds.Tables("740_068")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_068 = CType(Me.Tables("740_068"), _740_068DataTable)
        If Not Me.dt740_068 Is Nothing Then
            Me.dt740_068.InitVars()
        End If
    End Sub

    Private Sub InitClass()

        DataSetName = "ds740_068"
        EnforceConstraints = True

        Me.dt740_068 = New _740_068DataTable
        Tables.Add(Me.dt740_068)
    End Sub
#End Region

#Region " DataTable "
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    'no relations present
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Tables
            If [Object].Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    'the table is _740_068
    Public ReadOnly Property _740_068() As _740_068DataTable
        Get
            Return dt740_068
        End Get
    End Property
#End Region

#Region " Clone "
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_068 = CType(MyBase.Clone, ds740_068)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " DataTable Definition "
    <DebuggerStepThrough()> _
     Public Class _740_068DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column var "

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_Cam As DataColumn
        Private dcImpEstere As DataColumn
        Private dcUnLocAperta As DataColumn
        Private dcCodEnteLoc As DataColumn
        Private dcNumUni As DataColumn
        Private dcDirCamDovuto As DataColumn
        Private dcDirCamUniLoc As DataColumn
        Private dcPercMagg As DataColumn
        Private dcImpMagg As DataColumn
        Private dcDirCamVers As DataColumn
        Private dcDirCamNoMagg As DataColumn
        Private dcPromemoria As DataColumn
        Private dcO_DirCamVers As DataColumn
        Private dcI_DirCamVers As DataColumn
        Private dcPagato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " New "
        Friend Sub New()
            MyBase.New("740_068")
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
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_Cam = MyBase.Columns("Calc_Cam")
            Me.dcImpEstere = MyBase.Columns("ImpEstere")
            Me.dcUnLocAperta = MyBase.Columns("UnLocAperta")
            Me.dcCodEnteLoc = MyBase.Columns("CodEnteLoc")
            Me.dcNumUni = MyBase.Columns("NumUni")
            Me.dcDirCamDovuto = MyBase.Columns("DirCamDovuto")
            Me.dcDirCamUniLoc = MyBase.Columns("DirCamUniLoc")
            Me.dcPercMagg = MyBase.Columns("PercMagg")
            Me.dcImpMagg = MyBase.Columns("ImpMagg")
            Me.dcDirCamVers = MyBase.Columns("DirCamVers")
            Me.dcDirCamNoMagg = MyBase.Columns("DirCamNoMagg")
            Me.dcPromemoria = MyBase.Columns("Promemoria")
            Me.dcO_DirCamVers = MyBase.Columns("O_DirCamVers")
            Me.dcI_DirCamVers = MyBase.Columns("I_DirCamVers")
            Me.dcPagato = MyBase.Columns("Pagato")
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
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_Cam = New DataColumn("Calc_Cam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_Cam)
            Me.dcImpEstere = New DataColumn("ImpEstere", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpEstere.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpEstere)
            Me.dcUnLocAperta = New DataColumn("UnLocAperta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcUnLocAperta.MaxLength = 1
            MyBase.Columns.Add(Me.dcUnLocAperta)
            Me.dcCodEnteLoc = New DataColumn("CodEnteLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEnteLoc.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodEnteLoc)
            Me.dcNumUni = New DataColumn("NumUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumUni)
            Me.dcDirCamDovuto = New DataColumn("DirCamDovuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDirCamDovuto)
            Me.dcDirCamUniLoc = New DataColumn("DirCamUniLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDirCamUniLoc)
            Me.dcPercMagg = New DataColumn("PercMagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPercMagg)
            Me.dcImpMagg = New DataColumn("ImpMagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpMagg)
            Me.dcDirCamVers = New DataColumn("DirCamVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDirCamVers)
            Me.dcDirCamNoMagg = New DataColumn("DirCamNoMagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDirCamNoMagg)
            Me.dcPromemoria = New DataColumn("Promemoria", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPromemoria.MaxLength = 70
            MyBase.Columns.Add(Me.dcPromemoria)
            Me.dcO_DirCamVers = New DataColumn("O_DirCamVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcO_DirCamVers)
            Me.dcI_DirCamVers = New DataColumn("I_DirCamVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI_DirCamVers)
            Me.dcPagato = New DataColumn("Pagato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPagato.MaxLength = 1
            MyBase.Columns.Add(Me.dcPagato)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_068", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#End Region

#Region " Property "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return (Me.dcFLAG)
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return (Me.dcDatVar)
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return (Me.dcOraVar)
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return (Me.dcFlagEdit)
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return (Me.dcChiavePadreDic)
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return (Me.dcChiavePadreCustom)
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return (Me.dcChiaveCustom)
            End Get
        End Property

        Public ReadOnly Property Calc_CamColumn() As DataColumn
            Get
                Return (Me.dcCalc_Cam)
            End Get
        End Property

        Public ReadOnly Property ImpEstereColumn() As DataColumn
            Get
                Return (Me.dcImpEstere)
            End Get
        End Property

        Public ReadOnly Property UnLocApertaColumn() As DataColumn
            Get
                Return (Me.dcUnLocAperta)
            End Get
        End Property

        Public ReadOnly Property CodEnteLocColumn() As DataColumn
            Get
                Return (Me.dcCodEnteLoc)
            End Get
        End Property

        Public ReadOnly Property NumUniColumn() As DataColumn
            Get
                Return (Me.dcNumUni)
            End Get
        End Property

        Public ReadOnly Property DirCamDovutoColumn() As DataColumn
            Get
                Return (Me.dcDirCamDovuto)
            End Get
        End Property

        Public ReadOnly Property DirCamUniLocColumn() As DataColumn
            Get
                Return (Me.dcDirCamUniLoc)
            End Get
        End Property

        Public ReadOnly Property PercMaggColumn() As DataColumn
            Get
                Return (Me.dcPercMagg)
            End Get
        End Property

        Public ReadOnly Property ImpMaggColumn() As DataColumn
            Get
                Return (Me.dcImpMagg)
            End Get
        End Property

        Public ReadOnly Property DirCamVersColumn() As DataColumn
            Get
                Return (Me.dcDirCamVers)
            End Get
        End Property

        Public ReadOnly Property DirCamNoMaggColumn() As DataColumn
            Get
                Return (Me.dcDirCamNoMagg)
            End Get
        End Property

        Public ReadOnly Property PromemoriaColumn() As DataColumn
            Get
                Return (Me.dcPromemoria)
            End Get
        End Property

        Public ReadOnly Property O_DirCamVersColumn() As DataColumn
            Get
                Return (Me.dcO_DirCamVers)
            End Get
        End Property

        Public ReadOnly Property I_DirCamVersColumn() As DataColumn
            Get
                Return (Me.dcI_DirCamVers)
            End Get
        End Property

        Public ReadOnly Property PagatoColumn() As DataColumn
            Get
                Return (Me.dcPagato)
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return (Me.dcSys_NumArc)
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return (Me.dcSys_Identity)
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return (Me.dcSys_NumDic)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_068Row
            Get
                Return CType(Me.Rows(index), _740_068Row)
            End Get
        End Property
#End Region

#Region " Clone "
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_068DataTable = CType(MyBase.Clone, _740_068DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " New "
        Public Function New_740_068Row() As _740_068Row
            Return CType(Me.NewRow, _740_068Row)
        End Function
#End Region

#Region " Remove "
        Public Sub Remove_740_068Row(ByVal row As _740_068Row)
            Me.Rows.Remove(row)
        End Sub
#End Region

#Region " Add "
        Public Sub Add_740_068Row(ByVal row As _740_068Row)
            Me.Rows.Add(row)
        End Sub
#End Region

#Region " Enumerator "
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region " New Row From Builder "
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _740_068Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_068Row)
        End Function
#End Region

#Region " Find Row By Key "

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_068Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_068Row)
        End Function
#End Region

    End Class

#End Region

#Region " Row Definition "
    <DebuggerStepThrough()> _
     Public Class _740_068Row
        Inherits DataRowBase

#Region " Variabili dichiarate "

        Private dt740_068 As _740_068DataTable

#End Region

#Region " New "

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_068 = CType(Me.Table, _740_068DataTable)
        End Sub
#End Region

#Region " Property "

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.FLAGColumn), Me.dt740_068.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.FLAGColumn), Value, Me.dt740_068.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.DatVarColumn), Me.dt740_068.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.DatVarColumn), Value, Me.dt740_068.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.OraVarColumn), Me.dt740_068.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.OraVarColumn), Value, Me.dt740_068.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.FlagEditColumn), Me.dt740_068.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.FlagEditColumn), Value, Me.dt740_068.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.ChiavePadreDicColumn), Me.dt740_068.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.ChiavePadreDicColumn), Value, Me.dt740_068.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.ChiavePadreCustomColumn), Me.dt740_068.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.ChiavePadreCustomColumn), Value, Me.dt740_068.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.ChiaveCustomColumn), Me.dt740_068.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.ChiaveCustomColumn), Value, Me.dt740_068.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_Cam() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_068.Calc_CamColumn), Me.dt740_068.Calc_CamColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'foreach combo only
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Cam della tabella 740_068", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_068.Calc_CamColumn), Value, Me.dt740_068.Calc_CamColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ImpEstere() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.ImpEstereColumn), Me.dt740_068.ImpEstereColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.ImpEstereColumn), Value, Me.dt740_068.ImpEstereColumn.ColumnName)
            End Set
        End Property

        Public Property UnLocAperta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.UnLocApertaColumn), Me.dt740_068.UnLocApertaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.UnLocApertaColumn), Value, Me.dt740_068.UnLocApertaColumn.ColumnName)
            End Set
        End Property

        Public Property CodEnteLoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.CodEnteLocColumn), Me.dt740_068.CodEnteLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.CodEnteLocColumn), Value, Me.dt740_068.CodEnteLocColumn.ColumnName)
            End Set
        End Property

        Public Property NumUni() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_068.NumUniColumn), Me.dt740_068.NumUniColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt740_068.NumUniColumn), Value, Me.dt740_068.NumUniColumn.ColumnName)
            End Set
        End Property

        Public Property DirCamDovuto() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamDovutoColumn), Me.dt740_068.DirCamDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.DirCamDovutoColumn), Value, Me.dt740_068.DirCamDovutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamDovutoColumn), Me.dt740_068.DirCamDovutoColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamUniLocColumn), Me.dt740_068.DirCamUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.DirCamUniLocColumn), Value, Me.dt740_068.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamUniLocColumn), Me.dt740_068.DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property PercMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.PercMaggColumn), Me.dt740_068.PercMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.PercMaggColumn), Value, Me.dt740_068.PercMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PercMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.PercMaggColumn), Me.dt740_068.PercMaggColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property ImpMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.ImpMaggColumn), Me.dt740_068.ImpMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.ImpMaggColumn), Value, Me.dt740_068.ImpMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.ImpMaggColumn), Me.dt740_068.ImpMaggColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property DirCamVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamVersColumn), Me.dt740_068.DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.DirCamVersColumn), Value, Me.dt740_068.DirCamVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamVersColumn), Me.dt740_068.DirCamVersColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property DirCamNoMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamNoMaggColumn), Me.dt740_068.DirCamNoMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.DirCamNoMaggColumn), Value, Me.dt740_068.DirCamNoMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamNoMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.DirCamNoMaggColumn), Me.dt740_068.DirCamNoMaggColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property Promemoria() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.PromemoriaColumn), Me.dt740_068.PromemoriaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.PromemoriaColumn), Value, Me.dt740_068.PromemoriaColumn.ColumnName)
            End Set
        End Property

        Public Property O_DirCamVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.O_DirCamVersColumn), Me.dt740_068.O_DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.O_DirCamVersColumn), Value, Me.dt740_068.O_DirCamVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property O_DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.O_DirCamVersColumn), Me.dt740_068.O_DirCamVersColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property I_DirCamVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.I_DirCamVersColumn), Me.dt740_068.I_DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_068.I_DirCamVersColumn), Value, Me.dt740_068.I_DirCamVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_068.I_DirCamVersColumn), Me.dt740_068.I_DirCamVersColumn.ColumnName, bolNegative)
            End Get
            'non ha property Set
        End Property

        Public Property Pagato() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.PagatoColumn), Me.dt740_068.PagatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.PagatoColumn), Value, Me.dt740_068.PagatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_068.Sys_NumArcColumn), Me.dt740_068.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_068.Sys_NumArcColumn), Value, Me.dt740_068.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_068.Sys_IdentityColumn), Me.dt740_068.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_068.Sys_IdentityColumn), Value, Me.dt740_068.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_068.Sys_NumDicColumn), Me.dt740_068.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_068.Sys_NumDicColumn), Value, Me.dt740_068.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class
#End Region

End Class

Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_084
	Inherits DataSetBase

    Private dt740_084 As _740_084DataTable

#Region "Costruttori"
	Public Sub New()
		MyBase.New()
        InitClass()
	End Sub

	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New()
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If strSchema IsNot Nothing Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            'Verifica che la struttura delle tabelle sia corretta
            If ds.Tables("740_084") IsNot Nothing Then
                Tables.Add(New _740_084DataTable(ds.Tables("740_084")))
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

    Friend Sub InitVars()
        dt740_084 = DirectCast(Tables("740_084"), _740_084DataTable)
        If Not dt740_084 Is Nothing Then
            dt740_084.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_084"
        EnforceConstraints = True
        dt740_084 = New _740_084DataTable()
        Tables.Add(dt740_084)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTemp As DataTable
        For Each objTemp In Me.Tables
            If objTemp.GetType().Equals(objtype) Then Return CType(objTemp, DataTableBase)
        Next
        Return Nothing
    End Function

#End Region

#Region "Definizione delle property Tables del DataSet"
    Public ReadOnly Property _740_084() As _740_084DataTable
        Get
            Return dt740_084
        End Get
    End Property

#End Region

	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_084 = CType(MyBase.Clone(), ds740_084)
		cln.InitVars()
		Return cln
	End Function

#Region "Definizione Tabella 740_084"
    <DebuggerStepThrough()> _
    Public Class _740_084DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCalcolo As DataColumn
        Private dcTrasp As DataColumn
        Private dcCodFisCont As DataColumn
        Private dcDenom1 As DataColumn
        Private dcSoggNoRes As DataColumn
        Private dcRip_M As DataColumn
        Private dcR1_ReddImp As DataColumn
        Private dcR1_UtDistr As DataColumn
        Private dcR2_SalIni As DataColumn
        Private dcR2_ImpAppl As DataColumn
        Private dcR2_Com6Man As DataColumn
        Private dcR2_Com6 As DataColumn
        Private dcR2_Com7Man As DataColumn
        Private dcR2_Com7 As DataColumn
        Private dcR2_SalFin As DataColumn
        Private dcRipUti_UtiDistr As DataColumn
        Private dcRipUti_ReddPrec As DataColumn

        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("740_084")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcKeyCodFis = Columns("KeyCodFis")
            dcCalcolo = Columns("Calcolo")
            dcTrasp = Columns("Trasp")
            dcCodFisCont = Columns("CodFisCont")
            dcDenom1 = Columns("Denom1")
            dcSoggNoRes = Columns("SoggNoRes")
            dcRip_M = Columns("Rip_M")
            dcR1_ReddImp = Columns("R1_ReddImp")
            dcR1_UtDistr = Columns("R1_UtDistr")
            dcR2_SalIni = Columns("R2_SalIni")
            dcR2_ImpAppl = Columns("R2_ImpAppl")
            dcR2_Com6Man = Columns("R2_Com6Man")
            dcR2_Com6 = Columns("R2_Com6")
            dcR2_Com7Man = Columns("R2_Com7Man")
            dcR2_Com7 = Columns("R2_Com7")
            dcR2_SalFin = Columns("R2_SalFin")
            dcRipUti_UtiDistr = Columns("RipUti_UtiDistr")
            dcRipUti_ReddPrec = Columns("RipUti_ReddPrec")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 16
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcTrasp = New DataColumn("Trasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasp)
            dcCodFisCont = New DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisCont.MaxLength = 16
            Columns.Add(dcCodFisCont)
            dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom1.MaxLength = 50
            Columns.Add(dcDenom1)
            dcSoggNoRes = New DataColumn("SoggNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoggNoRes.MaxLength = 1
            Columns.Add(dcSoggNoRes)
            dcRip_M = New DataColumn("Rip_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRip_M)
            dcR1_ReddImp = New DataColumn("R1_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR1_ReddImp)
            dcR1_UtDistr = New DataColumn("R1_UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR1_UtDistr)
            dcR2_SalIni = New DataColumn("R2_SalIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_SalIni)
            dcR2_ImpAppl = New DataColumn("R2_ImpAppl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_ImpAppl)
            dcR2_Com6Man = New DataColumn("R2_Com6Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_Com6Man)
            dcR2_Com6 = New DataColumn("R2_Com6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_Com6)
            dcR2_Com7Man = New DataColumn("R2_Com7Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_Com7Man)
            dcR2_Com7 = New DataColumn("R2_Com7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_Com7)
            dcR2_SalFin = New DataColumn("R2_SalFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2_SalFin)
            dcRipUti_UtiDistr = New DataColumn("RipUti_UtiDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRipUti_UtiDistr)
            dcRipUti_ReddPrec = New DataColumn("RipUti_ReddPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRipUti_ReddPrec)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            Constraints.Add(New UniqueConstraint("Uqc740_084", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property TraspColumn() As DataColumn
            Get
                Return dcTrasp
            End Get
        End Property
        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return dcCodFisCont
            End Get
        End Property
        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return dcDenom1
            End Get
        End Property
        Public ReadOnly Property SoggNoResColumn() As DataColumn
            Get
                Return dcSoggNoRes
            End Get
        End Property
        Public ReadOnly Property Rip_MColumn() As DataColumn
            Get
                Return dcRip_M
            End Get
        End Property
        Public ReadOnly Property R1_ReddImpColumn() As DataColumn
            Get
                Return dcR1_ReddImp
            End Get
        End Property
        Public ReadOnly Property R1_UtDistrColumn() As DataColumn
            Get
                Return dcR1_UtDistr
            End Get
        End Property
        Public ReadOnly Property R2_SalIniColumn() As DataColumn
            Get
                Return dcR2_SalIni
            End Get
        End Property
        Public ReadOnly Property R2_ImpApplColumn() As DataColumn
            Get
                Return dcR2_ImpAppl
            End Get
        End Property
        Public ReadOnly Property R2_Com6ManColumn() As DataColumn
            Get
                Return dcR2_Com6Man
            End Get
        End Property
        Public ReadOnly Property R2_Com6Column() As DataColumn
            Get
                Return dcR2_Com6
            End Get
        End Property
        Public ReadOnly Property R2_Com7ManColumn() As DataColumn
            Get
                Return dcR2_Com7Man
            End Get
        End Property
        Public ReadOnly Property R2_Com7Column() As DataColumn
            Get
                Return dcR2_Com7
            End Get
        End Property
        Public ReadOnly Property R2_SalFinColumn() As DataColumn
            Get
                Return dcR2_SalFin
            End Get
        End Property
        Public ReadOnly Property RipUti_UtiDistrColumn() As DataColumn
            Get
                Return dcRipUti_UtiDistr
            End Get
        End Property
        Public ReadOnly Property RipUti_ReddPrecColumn() As DataColumn
            Get
                Return dcRipUti_ReddPrec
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
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_084Row
            Get
                Return CType(Rows(index), _740_084Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_084DataTable = CType(MyBase.Clone, _740_084DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_084Row() As _740_084Row
            Return CType(NewRow(), _740_084Row)
        End Function

        Public Sub Remove_740_084Row(ByVal row As _740_084Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_084Row(ByVal row As _740_084Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_084Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_084Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_084Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_084Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Public Class _740_084Row
        Inherits DataRowBase

        Private dt740_084 As _740_084DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_084 = CType(Table, _740_084DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_084.FLAGColumn), dt740_084.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.FLAGColumn), value, dt740_084.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_084.DatVarColumn), dt740_084.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.DatVarColumn), value, dt740_084.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_084.OraVarColumn), dt740_084.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.OraVarColumn), value, dt740_084.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_084.FlagEditColumn), dt740_084.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.FlagEditColumn), value, dt740_084.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_084.ChiavePadreDicColumn), dt740_084.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.ChiavePadreDicColumn), value, dt740_084.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_084.ChiavePadreCustomColumn), dt740_084.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.ChiavePadreCustomColumn), value, dt740_084.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_084.ChiaveCustomColumn), dt740_084.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.ChiaveCustomColumn), value, dt740_084.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_084.ChiaveMovColumn), dt740_084.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.ChiaveMovColumn), value, dt740_084.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt740_084.KeyCodFisColumn), dt740_084.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.KeyCodFisColumn), value, dt740_084.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt740_084.CalcoloColumn), dt740_084.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_084", value.ToString))
                Else
                    SetField(Me(dt740_084.CalcoloColumn), value, dt740_084.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Trasp() As Short
            Get
                Return GetFieldShort(Me(dt740_084.TraspColumn), dt740_084.TraspColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasp della tabella 740_084", value.ToString))
                Else
                    SetField(Me(dt740_084.TraspColumn), value, dt740_084.TraspColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CodFisCont() As String
            Get
                Return GetFieldString(Me(dt740_084.CodFisContColumn), dt740_084.CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.CodFisContColumn), value, dt740_084.CodFisContColumn.ColumnName)
            End Set
        End Property
        Public Property Denom1() As String
            Get
                Return GetFieldString(Me(dt740_084.Denom1Column), dt740_084.Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.Denom1Column), value, dt740_084.Denom1Column.ColumnName)
            End Set
        End Property
        Public Property SoggNoRes() As String
            Get
                Return GetFieldString(Me(dt740_084.SoggNoResColumn), dt740_084.SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.SoggNoResColumn), value, dt740_084.SoggNoResColumn.ColumnName)
            End Set
        End Property
        Public Property Rip_M() As Short
            Get
                Return GetFieldShort(Me(dt740_084.Rip_MColumn), dt740_084.Rip_MColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 740_084", value.ToString))
                Else
                    SetField(Me(dt740_084.Rip_MColumn), value, dt740_084.Rip_MColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property R1_ReddImp() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R1_ReddImpColumn), dt740_084.R1_ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R1_ReddImpColumn), value, dt740_084.R1_ReddImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R1_ReddImpColumn), dt740_084.R1_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_UtDistr() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R1_UtDistrColumn), dt740_084.R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R1_UtDistrColumn), value, dt740_084.R1_UtDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R1_UtDistrColumn), dt740_084.R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_SalIni() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_SalIniColumn), dt740_084.R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_SalIniColumn), value, dt740_084.R2_SalIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_SalIniColumn), dt740_084.R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_ImpAppl() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_ImpApplColumn), dt740_084.R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_ImpApplColumn), value, dt740_084.R2_ImpApplColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_ImpApplColumn), dt740_084.R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_Com6Man() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com6ManColumn), dt740_084.R2_Com6ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_Com6ManColumn), value, dt740_084.R2_Com6ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_Com6Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com6ManColumn), dt740_084.R2_Com6ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_Com6() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com6Column), dt740_084.R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_Com6Column), value, dt740_084.R2_Com6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com6Column), dt740_084.R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_Com7Man() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com7ManColumn), dt740_084.R2_Com7ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_Com7ManColumn), value, dt740_084.R2_Com7ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_Com7Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com7ManColumn), dt740_084.R2_Com7ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_Com7() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com7Column), dt740_084.R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_Com7Column), value, dt740_084.R2_Com7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_Com7Column), dt740_084.R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_SalFin() As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_SalFinColumn), dt740_084.R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.R2_SalFinColumn), value, dt740_084.R2_SalFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.R2_SalFinColumn), dt740_084.R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RipUti_UtiDistr() As Long
            Get
                Return GetFieldlong(Me(dt740_084.RipUti_UtiDistrColumn), dt740_084.RipUti_UtiDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.RipUti_UtiDistrColumn), value, dt740_084.RipUti_UtiDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RipUti_UtiDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.RipUti_UtiDistrColumn), dt740_084.RipUti_UtiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RipUti_ReddPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_084.RipUti_ReddPrecColumn), dt740_084.RipUti_ReddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_084.RipUti_ReddPrecColumn), value, dt740_084.RipUti_ReddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RipUti_ReddPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_084.RipUti_ReddPrecColumn), dt740_084.RipUti_ReddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_084.Sys_NumArcColumn), dt740_084.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_084.Sys_NumArcColumn), value, dt740_084.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_084.Sys_IdentityColumn), dt740_084.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_084.Sys_IdentityColumn), value, dt740_084.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_084.Sys_NumDicColumn), dt740_084.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_084.Sys_NumDicColumn), value, dt740_084.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class

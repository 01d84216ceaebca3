Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
  DebuggerStepThrough()> _
Public Class ds740_010
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Dichiarazioni tabella "
    Private dt740_010 As _740_010DataTable
#End Region ' Dichiarazioni tabella " 

    #Region " Costruttori "
    Public Sub New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim rawSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If rawSchema IsNot Nothing Then
            Dim tempdataset As New DataSet()
            tempdataset.ReadXmlSchema(New XmlTextReader(new StringReader(rawSchema)))
            If tempdataset.Tables("740_010") IsNot Nothing Then Tables.Add(New _740_010DataTable(tempdataset.Tables("740_010")))
            DataSetName = tempdataset.DataSetName
            EnforceConstraints = tempdataset.EnforceConstraints
            Merge(tempdataset, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub
    #End Region ' Costruttori "

    Friend Sub InitVars()
        dt740_010 = CType(Tables("740_010"), _740_010DataTable)
        If dt740_010 IsNot Nothing Then dt740_010.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_010"
        EnforceConstraints = True
        dt740_010 = New _740_010DataTable()
        Tables.Add(dt740_010)
    End Sub

    #Region " overrides "
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    #End Region ' overrides "

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tabella As DataTable
        For Each tabella In Tables
            If Object.Equals(tabella.GetType(), objtype) Then Return CType(tabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    #Region " _740_010DataTable "

    <DebuggerStepThrough()> _
    Public Class _740_010DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Dichiarazioni colonne della tabella "
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDataVer As DataColumn
        Private dcTotContrVers As DataColumn
        Private dcDiCuiLav As DataColumn
        Private dcTrimRif As DataColumn
        Private dcM1_TotContr As DataColumn
        Private dcM1_RetrOraAAPrec As DataColumn
        Private dcM1_RetrOraAACorr As DataColumn
        Private dcM1_ContrOrarioCUAF As DataColumn
        Private dcM1_ContrLav As DataColumn
        Private dcM2_TotContr As DataColumn
        Private dcM2_RetrOraAAPrec As DataColumn
        Private dcM2_RetrOraAACorr As DataColumn
        Private dcM2_ContrOrarioCUAF As DataColumn
        Private dcM2_ContrLav As DataColumn
        Private dcM3_TotContr As DataColumn
        Private dcM3_RetrOraAAPrec As DataColumn
        Private dcM3_RetrOraAACorr As DataColumn
        Private dcM3_ContrOrarioCUAF As DataColumn
        Private dcM3_ContrLav As DataColumn
        Private dcVar_Data As DataColumn
        Private dcVar_Ora As DataColumn
        Private dcVar_SiglaOp As DataColumn
        Private dcCalcolo As DataColumn
        Private dcAnnota1 As DataColumn
        Private dcAnnota2 As DataColumn
        Private dcM1_TipoContr As DataColumn
        Private dcM2_TipoContr As DataColumn
        Private dcM3_TipoContr As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region ' Dichiarazioni colonne della tabella " 

        Friend Sub New()
            MyBase.New("740_010")
            InitClass()

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcDataVer = Columns("DataVer")
            dcTotContrVers = Columns("TotContrVers")
            dcDiCuiLav = Columns("DiCuiLav")
            dcTrimRif = Columns("TrimRif")
            dcM1_TotContr = Columns("M1_TotContr")
            dcM1_RetrOraAAPrec = Columns("M1_RetrOraAAPrec")
            dcM1_RetrOraAACorr = Columns("M1_RetrOraAACorr")
            dcM1_ContrOrarioCUAF = Columns("M1_ContrOrarioCUAF")
            dcM1_ContrLav = Columns("M1_ContrLav")
            dcM2_TotContr = Columns("M2_TotContr")
            dcM2_RetrOraAAPrec = Columns("M2_RetrOraAAPrec")
            dcM2_RetrOraAACorr = Columns("M2_RetrOraAACorr")
            dcM2_ContrOrarioCUAF = Columns("M2_ContrOrarioCUAF")
            dcM2_ContrLav = Columns("M2_ContrLav")
            dcM3_TotContr = Columns("M3_TotContr")
            dcM3_RetrOraAAPrec = Columns("M3_RetrOraAAPrec")
            dcM3_RetrOraAACorr = Columns("M3_RetrOraAACorr")
            dcM3_ContrOrarioCUAF = Columns("M3_ContrOrarioCUAF")
            dcM3_ContrLav = Columns("M3_ContrLav")
            dcVar_Data = Columns("Var_Data")
            dcVar_Ora = Columns("Var_Ora")
            dcVar_SiglaOp = Columns("Var_SiglaOp")
            dcCalcolo = Columns("Calcolo")
            dcAnnota1 = Columns("Annota1")
            dcAnnota2 = Columns("Annota2")
            dcM1_TipoContr = Columns("M1_TipoContr")
            dcM2_TipoContr = Columns("M2_TipoContr")
            dcM3_TipoContr = Columns("M3_TipoContr")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlag.MaxLength = 1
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
            dcDataVer = New DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVer.MaxLength = 8
            dcDataVer.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDataVer)
            dcTotContrVers = New DataColumn("TotContrVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotContrVers)
            dcDiCuiLav = New DataColumn("DiCuiLav", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiLav)
            dcTrimRif = New DataColumn("TrimRif", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrimRif)
            dcM1_TotContr = New DataColumn("M1_TotContr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_TotContr)
            dcM1_RetrOraAAPrec = New DataColumn("M1_RetrOraAAPrec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_RetrOraAAPrec)
            dcM1_RetrOraAACorr = New DataColumn("M1_RetrOraAACorr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_RetrOraAACorr)
            dcM1_ContrOrarioCUAF = New DataColumn("M1_ContrOrarioCUAF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_ContrOrarioCUAF)
            dcM1_ContrLav = New DataColumn("M1_ContrLav", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_ContrLav)
            dcM2_TotContr = New DataColumn("M2_TotContr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_TotContr)
            dcM2_RetrOraAAPrec = New DataColumn("M2_RetrOraAAPrec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_RetrOraAAPrec)
            dcM2_RetrOraAACorr = New DataColumn("M2_RetrOraAACorr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_RetrOraAACorr)
            dcM2_ContrOrarioCUAF = New DataColumn("M2_ContrOrarioCUAF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_ContrOrarioCUAF)
            dcM2_ContrLav = New DataColumn("M2_ContrLav", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_ContrLav)
            dcM3_TotContr = New DataColumn("M3_TotContr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_TotContr)
            dcM3_RetrOraAAPrec = New DataColumn("M3_RetrOraAAPrec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_RetrOraAAPrec)
            dcM3_RetrOraAACorr = New DataColumn("M3_RetrOraAACorr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_RetrOraAACorr)
            dcM3_ContrOrarioCUAF = New DataColumn("M3_ContrOrarioCUAF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_ContrOrarioCUAF)
            dcM3_ContrLav = New DataColumn("M3_ContrLav", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_ContrLav)
            dcVar_Data = New DataColumn("Var_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVar_Data.MaxLength = 8
            Columns.Add(dcVar_Data)
            dcVar_Ora = New DataColumn("Var_Ora", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVar_Ora.MaxLength = 4
            Columns.Add(dcVar_Ora)
            dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOp.MaxLength = 10
            Columns.Add(dcVar_SiglaOp)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcAnnota1 = New DataColumn("Annota1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnota1.MaxLength = 80
            Columns.Add(dcAnnota1)
            dcAnnota2 = New DataColumn("Annota2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnota2.MaxLength = 80
            Columns.Add(dcAnnota2)
            dcM1_TipoContr = New DataColumn("M1_TipoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1_TipoContr)
            dcM2_TipoContr = New DataColumn("M2_TipoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM2_TipoContr)
            dcM3_TipoContr = New DataColumn("M3_TipoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM3_TipoContr)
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
            Constraints.Add(New UniqueConstraint("Uqc740_010", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#Region " Proprietà Columns "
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
        Public ReadOnly Property DataVerColumn() As DataColumn
            Get
                Return dcDataVer
            End Get
        End Property
        Public ReadOnly Property TotContrVersColumn() As DataColumn
            Get
                Return dcTotContrVers
            End Get
        End Property
        Public ReadOnly Property DiCuiLavColumn() As DataColumn
            Get
                Return dcDiCuiLav
            End Get
        End Property
        Public ReadOnly Property TrimRifColumn() As DataColumn
            Get
                Return dcTrimRif
            End Get
        End Property
        Public ReadOnly Property M1_TotContrColumn() As DataColumn
            Get
                Return dcM1_TotContr
            End Get
        End Property
        Public ReadOnly Property M1_RetrOraAAPrecColumn() As DataColumn
            Get
                Return dcM1_RetrOraAAPrec
            End Get
        End Property
        Public ReadOnly Property M1_RetrOraAACorrColumn() As DataColumn
            Get
                Return dcM1_RetrOraAACorr
            End Get
        End Property
        Public ReadOnly Property M1_ContrOrarioCUAFColumn() As DataColumn
            Get
                Return dcM1_ContrOrarioCUAF
            End Get
        End Property
        Public ReadOnly Property M1_ContrLavColumn() As DataColumn
            Get
                Return dcM1_ContrLav
            End Get
        End Property
        Public ReadOnly Property M2_TotContrColumn() As DataColumn
            Get
                Return dcM2_TotContr
            End Get
        End Property
        Public ReadOnly Property M2_RetrOraAAPrecColumn() As DataColumn
            Get
                Return dcM2_RetrOraAAPrec
            End Get
        End Property
        Public ReadOnly Property M2_RetrOraAACorrColumn() As DataColumn
            Get
                Return dcM2_RetrOraAACorr
            End Get
        End Property
        Public ReadOnly Property M2_ContrOrarioCUAFColumn() As DataColumn
            Get
                Return dcM2_ContrOrarioCUAF
            End Get
        End Property
        Public ReadOnly Property M2_ContrLavColumn() As DataColumn
            Get
                Return dcM2_ContrLav
            End Get
        End Property
        Public ReadOnly Property M3_TotContrColumn() As DataColumn
            Get
                Return dcM3_TotContr
            End Get
        End Property
        Public ReadOnly Property M3_RetrOraAAPrecColumn() As DataColumn
            Get
                Return dcM3_RetrOraAAPrec
            End Get
        End Property
        Public ReadOnly Property M3_RetrOraAACorrColumn() As DataColumn
            Get
                Return dcM3_RetrOraAACorr
            End Get
        End Property
        Public ReadOnly Property M3_ContrOrarioCUAFColumn() As DataColumn
            Get
                Return dcM3_ContrOrarioCUAF
            End Get
        End Property
        Public ReadOnly Property M3_ContrLavColumn() As DataColumn
            Get
                Return dcM3_ContrLav
            End Get
        End Property
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return dcVar_Data
            End Get
        End Property
        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return dcVar_Ora
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return dcVar_SiglaOp
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property Annota1Column() As DataColumn
            Get
                Return dcAnnota1
            End Get
        End Property
        Public ReadOnly Property Annota2Column() As DataColumn
            Get
                Return dcAnnota2
            End Get
        End Property
        Public ReadOnly Property M1_TipoContrColumn() As DataColumn
            Get
                Return dcM1_TipoContr
            End Get
        End Property
        Public ReadOnly Property M2_TipoContrColumn() As DataColumn
            Get
                Return dcM2_TipoContr
            End Get
        End Property
        Public ReadOnly Property M3_TipoContrColumn() As DataColumn
            Get
                Return dcM3_TipoContr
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
#End Region ' Proprietà Columns "

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_010Row
            Get
                Return CType(Rows(index), _740_010Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim table As _740_010DataTable = DirectCast(MyBase.Clone(), _740_010DataTable)
            table.InitVars()
            Return table
        End Function

        Public Function New_740_010Row() As _740_010Row
            Return CType(NewRow(), _740_010Row)
        End Function

        Public Sub Remove_740_010Row(ByVal row As _740_010Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_010Row(ByVal row As _740_010Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_010Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_010Row)
        End Function

        #Region " Ricerche "
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_010Row
            Return Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity})
        End Function
        #End Region ' Ricerche "

    End Class
    #End Region ' _740_010DataTable "

#Region " Tabelle e Indici "
    Public ReadOnly Property _740_010() As _740_010DataTable
        Get
            Return dt740_010
        End Get
    End Property
#End Region ' Tabelle e Indici " 

#Region " Clone "
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_010 = DirectCast(MyBase.Clone, ds740_010)
        ds.InitVars()
        Return ds
    End Function
#End Region ' Clone "

    #Region " _740_010Row "
    <DebuggerStepThrough()> _
    Public Class _740_010Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_010 As _740_010DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_010 = CType(Table, _740_010DataTable)
        End Sub

        #Region " property "

        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_010.FLAGColumn), dt740_010.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.FLAGColumn), Value, dt740_010.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt740_010.DatVarColumn), dt740_010.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.DatVarColumn), Value, dt740_010.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt740_010.OraVarColumn), dt740_010.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.OraVarColumn), Value, dt740_010.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt740_010.FlagEditColumn), dt740_010.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.FlagEditColumn), Value, dt740_010.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt740_010.ChiavePadreDicColumn), dt740_010.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.ChiavePadreDicColumn), Value, dt740_010.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_010.ChiavePadreCustomColumn), dt740_010.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.ChiavePadreCustomColumn), Value, dt740_010.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_010.ChiaveCustomColumn), dt740_010.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.ChiaveCustomColumn), Value, dt740_010.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property DataVer() As System.String
            Get
                Return GetFieldString(Me(dt740_010.DataVerColumn), dt740_010.DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.DataVerColumn), Value, dt740_010.DataVerColumn.ColumnName)
            End Set
        End Property

        Public Property TotContrVers() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.TotContrVersColumn), dt740_010.TotContrVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.TotContrVersColumn), Value, dt740_010.TotContrVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotContrVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.TotContrVersColumn), dt740_010.TotContrVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiCuiLav() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.DiCuiLavColumn), dt740_010.DiCuiLavColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.DiCuiLavColumn), Value, dt740_010.DiCuiLavColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCuiLav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.DiCuiLavColumn), dt740_010.DiCuiLavColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TrimRif() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.TrimRifColumn), dt740_010.TrimRifColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TrimRif della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.TrimRifColumn), Value, dt740_010.TrimRifColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M1_TotContr() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M1_TotContrColumn), dt740_010.M1_TotContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M1_TotContrColumn), Value, dt740_010.M1_TotContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M1_TotContr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M1_TotContrColumn), dt740_010.M1_TotContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1_RetrOraAAPrec() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M1_RetrOraAAPrecColumn), dt740_010.M1_RetrOraAAPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_RetrOraAAPrec della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M1_RetrOraAAPrecColumn), Value, dt740_010.M1_RetrOraAAPrecColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M1_RetrOraAACorr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M1_RetrOraAACorrColumn), dt740_010.M1_RetrOraAACorrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_RetrOraAACorr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M1_RetrOraAACorrColumn), Value, dt740_010.M1_RetrOraAACorrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M1_ContrOrarioCUAF() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M1_ContrOrarioCUAFColumn), dt740_010.M1_ContrOrarioCUAFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_ContrOrarioCUAF della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M1_ContrOrarioCUAFColumn), Value, dt740_010.M1_ContrOrarioCUAFColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M1_ContrLav() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M1_ContrLavColumn), dt740_010.M1_ContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M1_ContrLavColumn), Value, dt740_010.M1_ContrLavColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M1_ContrLav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M1_ContrLavColumn), dt740_010.M1_ContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M2_TotContr() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M2_TotContrColumn), dt740_010.M2_TotContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M2_TotContrColumn), Value, dt740_010.M2_TotContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_TotContr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M2_TotContrColumn), dt740_010.M2_TotContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M2_RetrOraAAPrec() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M2_RetrOraAAPrecColumn), dt740_010.M2_RetrOraAAPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_RetrOraAAPrec della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M2_RetrOraAAPrecColumn), Value, dt740_010.M2_RetrOraAAPrecColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M2_RetrOraAACorr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M2_RetrOraAACorrColumn), dt740_010.M2_RetrOraAACorrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_RetrOraAACorr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M2_RetrOraAACorrColumn), Value, dt740_010.M2_RetrOraAACorrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M2_ContrOrarioCUAF() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M2_ContrOrarioCUAFColumn), dt740_010.M2_ContrOrarioCUAFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_ContrOrarioCUAF della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M2_ContrOrarioCUAFColumn), Value, dt740_010.M2_ContrOrarioCUAFColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M2_ContrLav() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M2_ContrLavColumn), dt740_010.M2_ContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M2_ContrLavColumn), Value, dt740_010.M2_ContrLavColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_ContrLav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M2_ContrLavColumn), dt740_010.M2_ContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M3_TotContr() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M3_TotContrColumn), dt740_010.M3_TotContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M3_TotContrColumn), Value, dt740_010.M3_TotContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_TotContr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M3_TotContrColumn), dt740_010.M3_TotContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M3_RetrOraAAPrec() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M3_RetrOraAAPrecColumn), dt740_010.M3_RetrOraAAPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_RetrOraAAPrec della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M3_RetrOraAAPrecColumn), Value, dt740_010.M3_RetrOraAAPrecColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M3_RetrOraAACorr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M3_RetrOraAACorrColumn), dt740_010.M3_RetrOraAACorrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_RetrOraAACorr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M3_RetrOraAACorrColumn), Value, dt740_010.M3_RetrOraAACorrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M3_ContrOrarioCUAF() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M3_ContrOrarioCUAFColumn), dt740_010.M3_ContrOrarioCUAFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_ContrOrarioCUAF della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M3_ContrOrarioCUAFColumn), Value, dt740_010.M3_ContrOrarioCUAFColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M3_ContrLav() As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M3_ContrLavColumn), dt740_010.M3_ContrLavColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_010.M3_ContrLavColumn), Value, dt740_010.M3_ContrLavColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_ContrLav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_010.M3_ContrLavColumn), dt740_010.M3_ContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Var_Data() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Var_DataColumn), dt740_010.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Var_DataColumn), Value, dt740_010.Var_DataColumn.ColumnName)
            End Set
        End Property

        Public Property Var_Ora() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Var_OraColumn), dt740_010.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Var_OraColumn), Value, dt740_010.Var_OraColumn.ColumnName)
            End Set
        End Property

        Public Property Var_SiglaOp() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Var_SiglaOpColumn), dt740_010.Var_SiglaOpColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Var_SiglaOpColumn), Value, dt740_010.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.CalcoloColumn), dt740_010.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.CalcoloColumn), Value, dt740_010.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Annota1() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Annota1Column), dt740_010.Annota1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Annota1Column), Value, dt740_010.Annota1Column.ColumnName)
            End Set
        End Property

        Public Property Annota2() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Annota2Column), dt740_010.Annota2Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Annota2Column), Value, dt740_010.Annota2Column.ColumnName)
            End Set
        End Property

        Public Property M1_TipoContr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M1_TipoContrColumn), dt740_010.M1_TipoContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_TipoContr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M1_TipoContrColumn), Value, dt740_010.M1_TipoContrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M2_TipoContr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M2_TipoContrColumn), dt740_010.M2_TipoContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_TipoContr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M2_TipoContrColumn), Value, dt740_010.M2_TipoContrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M3_TipoContr() As Int16
            Get
                Return GetFieldShort(Me(dt740_010.M3_TipoContrColumn), dt740_010.M3_TipoContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_TipoContr della tabella 740_010", Value.ToString))
                Else
                    SetField(Me(dt740_010.M3_TipoContrColumn), Value, dt740_010.M3_TipoContrColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt740_010.Sys_NumArcColumn), dt740_010.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_010.Sys_NumArcColumn), Value, dt740_010.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_010.Sys_IdentityColumn), dt740_010.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_010.Sys_IdentityColumn), Value, dt740_010.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_010.Sys_NumDicColumn), dt740_010.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_010.Sys_NumDicColumn), Value, dt740_010.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        #End Region  ' property "
        
    End Class
    #End Region ' _740_010Row "


End Class

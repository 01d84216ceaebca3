Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Diagnostics.DebuggerStepThrough(), _
Serializable()> _
Public Class ds740_024
    Inherits DataSetBase

#Region "Dichiarazioni"

    Private dt740_024 As _740_024DataTable

#End Region

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        MyBase.New()

        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))

        If Not strSchema Is Nothing Then

            Dim ds As DataSet = New DataSet()

            Dim xr As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            xr.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(xr)

            If Not ds.Tables("740_024") Is Nothing Then Me.Tables.Add(New _740_024DataTable(ds.Tables("740_024")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()

        Else
            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        dt740_024 = CType(MyBase.Tables.Item("740_024"), _740_024DataTable)
        If Not dt740_024 Is Nothing Then dt740_024.InitVars()
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_024"
        Me.EnforceConstraints = True

        dt740_024 = New _740_024DataTable()
        Me.Tables.Add(dt740_024)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables
            If Object.Equals(tab.GetType, objtype) Then
                Return tab
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_024() As _740_024DataTable
        Get
            Return dt740_024
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_024 = CType(MyBase.Clone, ds740_024)

        cln.InitVars()

        Return cln

    End Function

    <DebuggerStepThrough()> _
    Public Class _740_024DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Dichiarazioni"

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_CE As DataColumn
        Private dcNumMod_IA As DataColumn
        Private dcTotImpEst As DataColumn
        Private dcTotImpNetta As DataColumn
        Private dcTotCredUtiPrec As DataColumn
        Private dcNumMod_IB As DataColumn
        Private dcTotCredDaUti_IB As DataColumn
        Private dcNumMod_IIA As DataColumn
        Private dcTotCred_SezIIA As DataColumn
        Private dcEccImpNaz_SezIIA As DataColumn
        Private dcTotCred_SezIIA_Acc As DataColumn
        Private dcNumMod_IIB As DataColumn
        Private dcTotCred_SezIIB As DataColumn
        Private dcTotCred_SezIIB_Acc As DataColumn
        Private dcNumMod_IIC As DataColumn
        Private dcTotCred_SezIIC As DataColumn
        Private dcTotCred_SezIIC_Acc As DataColumn
        Private dcCE23 As DataColumn
        Private dcCE24 As DataColumn
        Private dcCE25 As DataColumn
        Private dcCE26Trust As DataColumn
        Private dcCE26 As DataColumn
        Private dcCE23_Acc As DataColumn
        Private dcCE24_Acc As DataColumn
        Private dcCE25_Acc As DataColumn
        Private dcCE26Trust_Acc As DataColumn
        Private dcCE26_Acc As DataColumn
        Private dcArt8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Costruttori"

        Friend Sub New()
            MyBase.New("740_024")
            Me.InitClass()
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

#Region "Metodi Friend"

        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_CE = Me.Columns("Calc_CE")
            dcNumMod_IA = Me.Columns("NumMod_IA")
            dcTotImpEst = Me.Columns("TotImpEst")
            dcTotImpNetta = Me.Columns("TotImpNetta")
            dcTotCredUtiPrec = Me.Columns("TotCredUtiPrec")
            dcNumMod_IB = Me.Columns("NumMod_IB")
            dcTotCredDaUti_IB = Me.Columns("TotCredDaUti_IB")
            dcNumMod_IIA = Me.Columns("NumMod_IIA")
            dcTotCred_SezIIA = Me.Columns("TotCred_SezIIA")
            dcEccImpNaz_SezIIA = Me.Columns("EccImpNaz_SezIIA")
            dcTotCred_SezIIA_Acc = Me.Columns("TotCred_SezIIA_Acc")
            dcNumMod_IIB = Me.Columns("NumMod_IIB")
            dcTotCred_SezIIB = Me.Columns("TotCred_SezIIB")
            dcTotCred_SezIIB_Acc = Me.Columns("TotCred_SezIIB_Acc")
            dcNumMod_IIC = Me.Columns("NumMod_IIC")
            dcTotCred_SezIIC = Me.Columns("TotCred_SezIIC")
            dcTotCred_SezIIC_Acc = Me.Columns("TotCred_SezIIC_Acc")
            dcCE23 = Me.Columns("CE23")
            dcCE24 = Me.Columns("CE24")
            dcCE25 = Me.Columns("CE25")
            dcCE26Trust = Me.Columns("CE26Trust")
            dcCE26 = Me.Columns("CE26")
            dcCE23_Acc = Me.Columns("CE23_Acc")
            dcCE24_Acc = Me.Columns("CE24_Acc")
            dcCE25_Acc = Me.Columns("CE25_Acc")
            dcCE26Trust_Acc = Me.Columns("CE26Trust_Acc")
            dcCE26_Acc = Me.Columns("CE26_Acc")
            dcArt8 = Me.Columns("Art8")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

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
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalc_CE = New DataColumn("Calc_CE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_CE)
            dcNumMod_IA = New DataColumn("NumMod_IA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod_IA)
            dcTotImpEst = New DataColumn("TotImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpEst)
            dcTotImpNetta = New DataColumn("TotImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpNetta)
            dcTotCredUtiPrec = New DataColumn("TotCredUtiPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCredUtiPrec)
            dcNumMod_IB = New DataColumn("NumMod_IB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod_IB)
            dcTotCredDaUti_IB = New DataColumn("TotCredDaUti_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCredDaUti_IB)
            dcNumMod_IIA = New DataColumn("NumMod_IIA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod_IIA)
            dcTotCred_SezIIA = New DataColumn("TotCred_SezIIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIA)
            dcEccImpNaz_SezIIA = New DataColumn("EccImpNaz_SezIIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImpNaz_SezIIA)
            dcTotCred_SezIIA_Acc = New DataColumn("TotCred_SezIIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIA_Acc)
            dcNumMod_IIB = New DataColumn("NumMod_IIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod_IIB)
            dcTotCred_SezIIB = New DataColumn("TotCred_SezIIB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIB)
            dcTotCred_SezIIB_Acc = New DataColumn("TotCred_SezIIB_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIB_Acc)
            dcNumMod_IIC = New DataColumn("NumMod_IIC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod_IIC)
            dcTotCred_SezIIC = New DataColumn("TotCred_SezIIC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIC)
            dcTotCred_SezIIC_Acc = New DataColumn("TotCred_SezIIC_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCred_SezIIC_Acc)
            dcCE23 = New DataColumn("CE23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE23)
            dcCE24 = New DataColumn("CE24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE24)
            dcCE25 = New DataColumn("CE25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE25)
            dcCE26Trust = New DataColumn("CE26Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE26Trust)
            dcCE26 = New DataColumn("CE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE26)
            dcCE23_Acc = New DataColumn("CE23_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE23_Acc)
            dcCE24_Acc = New DataColumn("CE24_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE24_Acc)
            dcCE25_Acc = New DataColumn("CE25_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE25_Acc)
            dcCE26Trust_Acc = New DataColumn("CE26Trust_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE26Trust_Acc)
            dcCE26_Acc = New DataColumn("CE26_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE26_Acc)
            dcArt8 = New DataColumn("Art8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt8.MaxLength = 1
            MyBase.Columns.Add(dcArt8)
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
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_024", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

#Region "Proprieta'"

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

        Public ReadOnly Property Calc_CEColumn() As DataColumn
            Get
                Return dcCalc_CE
            End Get
        End Property

        Public ReadOnly Property NumMod_IAColumn() As DataColumn
            Get
                Return dcNumMod_IA
            End Get
        End Property

        Public ReadOnly Property TotImpEstColumn() As DataColumn
            Get
                Return dcTotImpEst
            End Get
        End Property

        Public ReadOnly Property TotImpNettaColumn() As DataColumn
            Get
                Return dcTotImpNetta
            End Get
        End Property

        Public ReadOnly Property TotCredUtiPrecColumn() As DataColumn
            Get
                Return dcTotCredUtiPrec
            End Get
        End Property

        Public ReadOnly Property NumMod_IBColumn() As DataColumn
            Get
                Return dcNumMod_IB
            End Get
        End Property

        Public ReadOnly Property TotCredDaUti_IBColumn() As DataColumn
            Get
                Return dcTotCredDaUti_IB
            End Get
        End Property

        Public ReadOnly Property NumMod_IIAColumn() As DataColumn
            Get
                Return dcNumMod_IIA
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIIAColumn() As DataColumn
            Get
                Return dcTotCred_SezIIA
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_SezIIAColumn() As DataColumn
            Get
                Return dcEccImpNaz_SezIIA
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIIA_AccColumn() As DataColumn
            Get
                Return dcTotCred_SezIIA_Acc
            End Get
        End Property

        Public ReadOnly Property NumMod_IIBColumn() As DataColumn
            Get
                Return dcNumMod_IIB
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIIBColumn() As DataColumn
            Get
                Return dcTotCred_SezIIB
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIIB_AccColumn() As DataColumn
            Get
                Return dcTotCred_SezIIB_Acc
            End Get
        End Property

        Public ReadOnly Property NumMod_IICColumn() As DataColumn
            Get
                Return dcNumMod_IIC
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIICColumn() As DataColumn
            Get
                Return dcTotCred_SezIIC
            End Get
        End Property

        Public ReadOnly Property TotCred_SezIIC_AccColumn() As DataColumn
            Get
                Return dcTotCred_SezIIC_Acc
            End Get
        End Property

        Public ReadOnly Property CE23Column() As DataColumn
            Get
                Return dcCE23
            End Get
        End Property

        Public ReadOnly Property CE24Column() As DataColumn
            Get
                Return dcCE24
            End Get
        End Property

        Public ReadOnly Property CE25Column() As DataColumn
            Get
                Return dcCE25
            End Get
        End Property

        Public ReadOnly Property CE26TrustColumn() As DataColumn
            Get
                Return dcCE26Trust
            End Get
        End Property

        Public ReadOnly Property CE26Column() As DataColumn
            Get
                Return dcCE26
            End Get
        End Property

        Public ReadOnly Property CE23_AccColumn() As DataColumn
            Get
                Return dcCE23_Acc
            End Get
        End Property

        Public ReadOnly Property CE24_AccColumn() As DataColumn
            Get
                Return dcCE24_Acc
            End Get
        End Property

        Public ReadOnly Property CE25_AccColumn() As DataColumn
            Get
                Return dcCE25_Acc
            End Get
        End Property

        Public ReadOnly Property CE26Trust_AccColumn() As DataColumn
            Get
                Return dcCE26Trust_Acc
            End Get
        End Property

        Public ReadOnly Property CE26_AccColumn() As DataColumn
            Get
                Return dcCE26_Acc
            End Get
        End Property

        Public ReadOnly Property Art8Column() As DataColumn
            Get
                Return dcArt8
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_024Row
            Get
                Return CType(Rows(index), _740_024Row)
            End Get
        End Property

#End Region

#Region "Metodi Public"

        Public Overrides Function Clone() As DataTable

            Dim cln As _740_024DataTable = CType(MyBase.Clone, _740_024DataTable)

            cln.InitVars()

            Return cln

        End Function

        Public Function New_740_024Row() As _740_024Row

            Return CType(Me.NewRow, _740_024Row)

        End Function

        Public Sub Remove_740_024Row(ByVal row As _740_024Row)

            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_740_024Row(ByVal row As _740_024Row)

            Me.Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator

        End Function

#End Region

#Region "Metodi Protected"

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_024Row(builder)

        End Function

        Protected Overrides Function GetRowType() As Type

            Return GetType(_740_024Row)

        End Function

#End Region

#Region "Ricerca PK"

        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _740_024Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_024Row)

        End Function

#End Region

    End Class

    <DebuggerStepThrough()> _
    Public Class _740_024Row
        Inherits DataRowBase

#Region "Dichiarazioni"

        Private dt740_024 As _740_024DataTable

#End Region

#Region "Costruttori"

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_024 = CType(Table, _740_024DataTable)
        End Sub

#End Region

#Region "Proprieta'"

        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_024.FLAGColumn), dt740_024.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.FLAGColumn), Value, dt740_024.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt740_024.DatVarColumn), dt740_024.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.DatVarColumn), Value, dt740_024.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt740_024.OraVarColumn), dt740_024.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.OraVarColumn), Value, dt740_024.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt740_024.FlagEditColumn), dt740_024.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.FlagEditColumn), Value, dt740_024.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dt740_024.ChiavePadreColumn), dt740_024.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.ChiavePadreColumn), Value, dt740_024.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_024.ChiaveCustomColumn), dt740_024.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.ChiaveCustomColumn), Value, dt740_024.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_CE() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.Calc_CEColumn), dt740_024.Calc_CEColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 740_024", Value.ToString))
                Else
                    Me.SetField(Me(dt740_024.Calc_CEColumn), Value, dt740_024.Calc_CEColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property NumMod_IA() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.NumMod_IAColumn), dt740_024.NumMod_IAColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_024.NumMod_IAColumn), Value, dt740_024.NumMod_IAColumn.ColumnName)
            End Set
        End Property

        Public Property TotImpEst() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotImpEstColumn), dt740_024.TotImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotImpEstColumn), Value, dt740_024.TotImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotImpEstColumn), dt740_024.TotImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpNetta() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotImpNettaColumn), dt740_024.TotImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotImpNettaColumn), Value, dt740_024.TotImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpNetta(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotImpNettaColumn), dt740_024.TotImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCredUtiPrec() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCredUtiPrecColumn), dt740_024.TotCredUtiPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCredUtiPrecColumn), Value, dt740_024.TotCredUtiPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCredUtiPrec(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCredUtiPrecColumn), dt740_024.TotCredUtiPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_IB() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.NumMod_IBColumn), dt740_024.NumMod_IBColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_024.NumMod_IBColumn), Value, dt740_024.NumMod_IBColumn.ColumnName)
            End Set
        End Property

        Public Property TotCredDaUti_IB() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCredDaUti_IBColumn), dt740_024.TotCredDaUti_IBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCredDaUti_IBColumn), Value, dt740_024.TotCredDaUti_IBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCredDaUti_IB(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCredDaUti_IBColumn), dt740_024.TotCredDaUti_IBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_IIA() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.NumMod_IIAColumn), dt740_024.NumMod_IIAColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_024.NumMod_IIAColumn), Value, dt740_024.NumMod_IIAColumn.ColumnName)
            End Set
        End Property

        Public Property TotCred_SezIIA() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIAColumn), dt740_024.TotCred_SezIIAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIIAColumn), Value, dt740_024.TotCred_SezIIAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIAColumn), dt740_024.TotCred_SezIIAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_SezIIA() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.EccImpNaz_SezIIAColumn), dt740_024.EccImpNaz_SezIIAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.EccImpNaz_SezIIAColumn), Value, dt740_024.EccImpNaz_SezIIAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_SezIIA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.EccImpNaz_SezIIAColumn), dt740_024.EccImpNaz_SezIIAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCred_SezIIA_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIA_AccColumn), dt740_024.TotCred_SezIIA_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIIA_AccColumn), Value, dt740_024.TotCred_SezIIA_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIA_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIA_AccColumn), dt740_024.TotCred_SezIIA_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_IIB() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.NumMod_IIBColumn), dt740_024.NumMod_IIBColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_024.NumMod_IIBColumn), Value, dt740_024.NumMod_IIBColumn.ColumnName)
            End Set
        End Property

        Public Property TotCred_SezIIB() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIBColumn), dt740_024.TotCred_SezIIBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIIBColumn), Value, dt740_024.TotCred_SezIIBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIB(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIBColumn), dt740_024.TotCred_SezIIBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCred_SezIIB_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIB_AccColumn), dt740_024.TotCred_SezIIB_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIIB_AccColumn), Value, dt740_024.TotCred_SezIIB_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIB_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIB_AccColumn), dt740_024.TotCred_SezIIB_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_IIC() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_024.NumMod_IICColumn), dt740_024.NumMod_IICColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_024.NumMod_IICColumn), Value, dt740_024.NumMod_IICColumn.ColumnName)
            End Set
        End Property

        Public Property TotCred_SezIIC() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIICColumn), dt740_024.TotCred_SezIICColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIICColumn), Value, dt740_024.TotCred_SezIICColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIICColumn), dt740_024.TotCred_SezIICColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCred_SezIIC_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIC_AccColumn), dt740_024.TotCred_SezIIC_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.TotCred_SezIIC_AccColumn), Value, dt740_024.TotCred_SezIIC_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCred_SezIIC_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.TotCred_SezIIC_AccColumn), dt740_024.TotCred_SezIIC_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE23() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE23Column), dt740_024.CE23Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE23Column), Value, dt740_024.CE23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE23(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE23Column), dt740_024.CE23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE24() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE24Column), dt740_024.CE24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE24Column), Value, dt740_024.CE24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE24Column), dt740_024.CE24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE25() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE25Column), dt740_024.CE25Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE25Column), Value, dt740_024.CE25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE25(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE25Column), dt740_024.CE25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE26Trust() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26TrustColumn), dt740_024.CE26TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE26TrustColumn), Value, dt740_024.CE26TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE26Trust(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26TrustColumn), dt740_024.CE26TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE26() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26Column), dt740_024.CE26Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE26Column), Value, dt740_024.CE26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE26(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26Column), dt740_024.CE26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE23_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE23_AccColumn), dt740_024.CE23_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE23_AccColumn), Value, dt740_024.CE23_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE23_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE23_AccColumn), dt740_024.CE23_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE24_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE24_AccColumn), dt740_024.CE24_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE24_AccColumn), Value, dt740_024.CE24_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE24_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE24_AccColumn), dt740_024.CE24_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE25_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE25_AccColumn), dt740_024.CE25_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE25_AccColumn), Value, dt740_024.CE25_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE25_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE25_AccColumn), dt740_024.CE25_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE26Trust_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26Trust_AccColumn), dt740_024.CE26Trust_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE26Trust_AccColumn), Value, dt740_024.CE26Trust_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE26Trust_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26Trust_AccColumn), dt740_024.CE26Trust_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE26_Acc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26_AccColumn), dt740_024.CE26_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt740_024.CE26_AccColumn), Value, dt740_024.CE26_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE26_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_024.CE26_AccColumn), dt740_024.CE26_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art8() As System.String
            Get
                Return GetFieldString(Me(dt740_024.Art8Column), dt740_024.Art8Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.Art8Column), Value, dt740_024.Art8Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt740_024.Sys_NumArcColumn), dt740_024.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_024.Sys_NumArcColumn), Value, dt740_024.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_024.Sys_IdentityColumn), dt740_024.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_024.Sys_IdentityColumn), Value, dt740_024.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_024.Sys_NumDicColumn), dt740_024.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_024.Sys_NumDicColumn), Value, dt740_024.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class

Option Strict Off
Option Explicit On

Imports System


Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_618

    Inherits DataSetBase
    Private dt740_618 As _740_618DataTable


    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_618") Is Nothing) Then
                MyBase.Tables.Add(New _740_618DataTable(ds.Tables("740_618")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_618 = CType(MyBase.Tables("740_618"), _740_618DataTable)
        If Not dt740_618 Is Nothing Then
            dt740_618.InitVars()
        End If


    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_618"
        MyBase.EnforceConstraints = True
        dt740_618 = New _740_618DataTable()
        MyBase.Tables.Add(dt740_618)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim obj As Data.DataTable
        For Each obj In Me.Tables
            If obj.[GetType].Equals(objtype) Then
                Return obj
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_618() As _740_618DataTable
        Get
            Return Me.dt740_618
        End Get
    End Property

    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds740_618 = CType(MyBase.Clone, ds740_618)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_618DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadreDic As Data.DataColumn
        Private dcChiavePadreCustom As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcProvenienza As Data.DataColumn
        Private dcCalcolo As Data.DataColumn
        Private dcCodice As Data.DataColumn
        Private dcAnno As Data.DataColumn
        Private dcCasiPar As Data.DataColumn
        Private dcRidRateMan As Data.DataColumn
        Private dcBar110 As Data.DataColumn
        Private dcOpzione As Data.DataColumn
        Private dcNumRataMan As Data.DataColumn
        Private dcTotaleSpesa As Data.DataColumn
        Private dcAliquota As Data.DataColumn
        Private dcImportoMan As Data.DataColumn
        Private dcImportoCalc As Data.DataColumn
        Private dcMaggSisma As Data.DataColumn
        Private dcRataMan As Data.DataColumn
        Private dcCopyTipo As Data.DataColumn
        Private dcProCodFis As Data.DataColumn
        Private dcProStato As Data.DataColumn
        Private dcPIV_NonRiportare As Data.DataColumn
        Private dcSys_NumArc As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_NumDic As Data.DataColumn

        Friend Sub New()
            MyBase.New("740_618")
            InitClass()

            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCodice = MyBase.Columns("Codice")
            dcAnno = MyBase.Columns("Anno")
            dcCasiPar = MyBase.Columns("CasiPar")
            dcRidRateMan = MyBase.Columns("RidRateMan")
            dcBar110 = MyBase.Columns("Bar110")
            dcOpzione = MyBase.Columns("Opzione")
            dcNumRataMan = MyBase.Columns("NumRataMan")
            dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
            dcAliquota = MyBase.Columns("Aliquota")
            dcImportoMan = MyBase.Columns("ImportoMan")
            dcImportoCalc = MyBase.Columns("ImportoCalc")
            dcMaggSisma = MyBase.Columns("MaggSisma")
            dcRataMan = MyBase.Columns("RataMan")
            dcCopyTipo = MyBase.Columns("CopyTipo")
            dcProCodFis = MyBase.Columns("ProCodFis")
            dcProStato = MyBase.Columns("ProStato")
            dcPIV_NonRiportare = MyBase.Columns("PIV_NonRiportare")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()


            dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcProvenienza = New Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)

            dcCalcolo = New Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcCodice = New Data.DataColumn("Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCodice)

            dcAnno = New Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)

            dcCasiPar = New Data.DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCasiPar)

            dcRidRateMan = New Data.DataColumn("RidRateMan", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRidRateMan)

            dcBar110 = New Data.DataColumn("Bar110", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBar110)

            dcOpzione = New Data.DataColumn("Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpzione.MaxLength = 1
            MyBase.Columns.Add(dcOpzione)

            dcNumRataMan = New Data.DataColumn("NumRataMan", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumRataMan)

            dcTotaleSpesa = New Data.DataColumn("TotaleSpesa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleSpesa)

            dcAliquota = New Data.DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota)

            dcImportoMan = New Data.DataColumn("ImportoMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoMan)

            dcImportoCalc = New Data.DataColumn("ImportoCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoCalc)

            dcMaggSisma = New Data.DataColumn("MaggSisma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMaggSisma.MaxLength = 1
            MyBase.Columns.Add(dcMaggSisma)

            dcRataMan = New Data.DataColumn("RataMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataMan)

            dcCopyTipo = New Data.DataColumn("CopyTipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCopyTipo.MaxLength = 1
            MyBase.Columns.Add(dcCopyTipo)

            dcProCodFis = New Data.DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProCodFis.MaxLength = 11
            MyBase.Columns.Add(dcProCodFis)

            dcProStato = New Data.DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProStato)

            dcPIV_NonRiportare = New Data.DataColumn("PIV_NonRiportare", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPIV_NonRiportare.MaxLength = 1
            MyBase.Columns.Add(dcPIV_NonRiportare)

            dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_618", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As Data.DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As Data.DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As Data.DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property RidRateManColumn() As Data.DataColumn
            Get
                Return dcRidRateMan
            End Get
        End Property

        Public ReadOnly Property Bar110Column() As Data.DataColumn
            Get
                Return dcBar110
            End Get
        End Property

        Public ReadOnly Property OpzioneColumn() As Data.DataColumn
            Get
                Return dcOpzione
            End Get
        End Property

        Public ReadOnly Property NumRataManColumn() As Data.DataColumn
            Get
                Return dcNumRataMan
            End Get
        End Property

        Public ReadOnly Property TotaleSpesaColumn() As Data.DataColumn
            Get
                Return dcTotaleSpesa
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As Data.DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImportoManColumn() As Data.DataColumn
            Get
                Return dcImportoMan
            End Get
        End Property

        Public ReadOnly Property ImportoCalcColumn() As Data.DataColumn
            Get
                Return dcImportoCalc
            End Get
        End Property

        Public ReadOnly Property MaggSismaColumn() As Data.DataColumn
            Get
                Return dcMaggSisma
            End Get
        End Property

        Public ReadOnly Property RataManColumn() As Data.DataColumn
            Get
                Return dcRataMan
            End Get
        End Property

        Public ReadOnly Property CopyTipoColumn() As Data.DataColumn
            Get
                Return dcCopyTipo
            End Get
        End Property

        Public ReadOnly Property ProCodFisColumn() As Data.DataColumn
            Get
                Return dcProCodFis
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As Data.DataColumn
            Get
                Return dcProStato
            End Get
        End Property

        Public ReadOnly Property PIV_NonRiportareColumn() As Data.DataColumn
            Get
                Return dcPIV_NonRiportare
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_618Row
            Get
                Return CType(MyBase.Rows(index), _740_618Row)
            End Get
        End Property

        Public Overrides Function Clone() As Data.DataTable
            Dim cln As _740_618DataTable = CType(MyBase.Clone, _740_618DataTable)
            cln.InitVars()
            Return cln
        End Function


        Public Function New_740_618Row() As _740_618Row
            Return CType(Me.NewRow, _740_618Row)
        End Function

        Public Sub Remove_740_618Row(ByVal row As _740_618Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_618Row(ByVal row As _740_618Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _740_618Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_618Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_618Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_618Row)
        End Function
    End Class

#Region "DataRow"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_618Row
        Inherits DataRowBase
        Private dt740_618 As _740_618DataTable

        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            dt740_618 = CType(MyBase.Table, _740_618DataTable)
        End Sub


        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_618.FLAGColumn), dt740_618.FLAGColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.FLAGColumn), Value, dt740_618.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt740_618.DatVarColumn), dt740_618.DatVarColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.DatVarColumn), Value, dt740_618.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt740_618.OraVarColumn), dt740_618.OraVarColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.OraVarColumn), Value, dt740_618.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt740_618.FlagEditColumn), dt740_618.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.FlagEditColumn), Value, dt740_618.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt740_618.ChiavePadreDicColumn), dt740_618.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.ChiavePadreDicColumn), Value, dt740_618.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_618.ChiavePadreCustomColumn), dt740_618.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.ChiavePadreCustomColumn), Value, dt740_618.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_618.ChiaveCustomColumn), dt740_618.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.ChiaveCustomColumn), Value, dt740_618.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.ProvenienzaColumn), dt740_618.ProvenienzaColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_618.ProvenienzaColumn), Value, dt740_618.ProvenienzaColumn.ColumnName)

            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.CalcoloColumn), dt740_618.CalcoloColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_618.CalcoloColumn), Value, dt740_618.CalcoloColumn.ColumnName)

            End Set
        End Property

        Public Property Codice() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.CodiceColumn), dt740_618.CodiceColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|30|31|32|33".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Codice della tabella 740_618", Value.ToString))
                Else
                    SetField(Of System.Int16)(Me(dt740_618.CodiceColumn), Value, dt740_618.CodiceColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property Anno() As System.String
            Get
                Return GetFieldString(Me(dt740_618.AnnoColumn), dt740_618.AnnoColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                If Value <> "" AndAlso Not "|    |2008|2015|2016|2017|2018|2019|2020|2021|2022|2023|2024|".Contains("|" & Value & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anno della tabella 740_618", Value))
                Else
                    SetField(Of System.String)(Me(dt740_618.AnnoColumn), Value, dt740_618.AnnoColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property CasiPar() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.CasiParColumn), dt740_618.CasiParColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CasiPar della tabella 740_618", Value.ToString))
                Else
                    SetField(Of System.Int16)(Me(dt740_618.CasiParColumn), Value, dt740_618.CasiParColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property RidRateMan() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.RidRateManColumn), dt740_618.RidRateManColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                If Not "|0|8|9|10|".Contains("|" & Value.ToString & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RidRateMan della tabella 740_618", Value.ToString))
                Else
                    SetField(Of System.Int16)(Me(dt740_618.RidRateManColumn), Value, dt740_618.RidRateManColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property Bar110() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.Bar110Column), dt740_618.Bar110Column.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Bar110 della tabella 740_618", Value.ToString))
                Else
                    SetField(Of System.Int16)(Me(dt740_618.Bar110Column), Value, dt740_618.Bar110Column.ColumnName)
                End If

            End Set
        End Property

        Public Property Opzione() As System.String
            Get
                Return GetFieldString(Me(dt740_618.OpzioneColumn), dt740_618.OpzioneColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.OpzioneColumn), Value, dt740_618.OpzioneColumn.ColumnName)

            End Set
        End Property

        Public Property NumRataMan() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.NumRataManColumn), dt740_618.NumRataManColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NumRataMan della tabella 740_618", Value.ToString))
                Else
                    SetField(Of System.Int16)(Me(dt740_618.NumRataManColumn), Value, dt740_618.NumRataManColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property TotaleSpesa() As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_618.TotaleSpesaColumn), dt740_618.TotaleSpesaColumn.ColumnName, False)

            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Of System.Decimal)(Me(dt740_618.TotaleSpesaColumn), Value, dt740_618.TotaleSpesaColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_618.TotaleSpesaColumn), dt740_618.TotaleSpesaColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property Aliquota() As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_618.AliquotaColumn), dt740_618.AliquotaColumn.ColumnName, False)

            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Of System.Decimal)(Me(dt740_618.AliquotaColumn), Value, dt740_618.AliquotaColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_618.AliquotaColumn), dt740_618.AliquotaColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property ImportoMan() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.ImportoManColumn), dt740_618.ImportoManColumn.ColumnName, False)

            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_618.ImportoManColumn), Value, dt740_618.ImportoManColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property ImportoMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.ImportoManColumn), dt740_618.ImportoManColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property ImportoCalc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.ImportoCalcColumn), dt740_618.ImportoCalcColumn.ColumnName, False)

            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_618.ImportoCalcColumn), Value, dt740_618.ImportoCalcColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property ImportoCalc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.ImportoCalcColumn), dt740_618.ImportoCalcColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property MaggSisma() As System.String
            Get
                Return GetFieldString(Me(dt740_618.MaggSismaColumn), dt740_618.MaggSismaColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.MaggSismaColumn), Value, dt740_618.MaggSismaColumn.ColumnName)

            End Set
        End Property

        Public Property RataMan() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.RataManColumn), dt740_618.RataManColumn.ColumnName, False)

            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_618.RataManColumn), Value, dt740_618.RataManColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property RataMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_618.RataManColumn), dt740_618.RataManColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property CopyTipo() As System.String
            Get
                Return GetFieldString(Me(dt740_618.CopyTipoColumn), dt740_618.CopyTipoColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.CopyTipoColumn), Value, dt740_618.CopyTipoColumn.ColumnName)

            End Set
        End Property

        Public Property ProCodFis() As System.String
            Get
                Return GetFieldString(Me(dt740_618.ProCodFisColumn), dt740_618.ProCodFisColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.ProCodFisColumn), Value, dt740_618.ProCodFisColumn.ColumnName)

            End Set
        End Property

        Public Property ProStato() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_618.ProStatoColumn), dt740_618.ProStatoColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_618.ProStatoColumn), Value, dt740_618.ProStatoColumn.ColumnName)

            End Set
        End Property

        Public Property PIV_NonRiportare() As System.String
            Get
                Return GetFieldString(Me(dt740_618.PIV_NonRiportareColumn), dt740_618.PIV_NonRiportareColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.PIV_NonRiportareColumn), Value, dt740_618.PIV_NonRiportareColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt740_618.Sys_NumArcColumn), dt740_618.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_618.Sys_NumArcColumn), Value, dt740_618.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_618.Sys_IdentityColumn), dt740_618.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int32)
                SetField(Of System.Int32)(Me(dt740_618.Sys_IdentityColumn), Value, dt740_618.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_618.Sys_NumDicColumn), dt740_618.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal Value As System.Int32)
                SetField(Of System.Int32)(Me(dt740_618.Sys_NumDicColumn), Value, dt740_618.Sys_NumDicColumn.ColumnName)

            End Set
        End Property

    End Class

#End Region

End Class

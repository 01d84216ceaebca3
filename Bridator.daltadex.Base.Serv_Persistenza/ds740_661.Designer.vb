Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
  System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_661
    Inherits DataSetBase

    Private dt740_661 As _740_661DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_661")) Is Nothing) Then
                Me.Tables.Add(New _740_661DataTable(ds.Tables("740_661")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_661 = CType(Me.Tables("740_661"), _740_661DataTable)
        If Not dt740_661 Is Nothing Then
            dt740_661.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_661"
        Me.EnforceConstraints = True
        dt740_661 = New _740_661DataTable()
        Me.Tables.Add(dt740_661)
    End Sub

    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim obj As DataTable
        For Each obj In MyBase.Tables
            If Equals(obj.GetType, objtype) Then Return obj
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_661() As _740_661DataTable
        Get
            Return dt740_661
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_661 = CType(MyBase.Clone(), ds740_661)
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_661DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcPIIIC_NRata As DataColumn
        Private dcPIIIC_SpeArredo As DataColumn
        Private dcPIIIC_Perc As DataColumn
        Private dcPIIIC_Importo As DataColumn
        Private dcPIIIC_Calc As DataColumn
        Private dcPIIIC_ImportoC2 As DataColumn
        Private dcPIIIC_ImpoRata As DataColumn
        Private dcPIIIC_NRata_2 As DataColumn
        Private dcPIIIC_SpeArredo_2 As DataColumn
        Private dcPIIIC_Perc_2 As DataColumn
        Private dcPIIIC_Importo_2 As DataColumn
        Private dcPIIIC_Calc_2 As DataColumn
        Private dcPIIIC_ImportoC2_2 As DataColumn
        Private dcPIIIC_ImpoRata_2 As DataColumn
        Private dcProvenienza As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcProvenienza_2 As DataColumn
        Private dcProCodFis_2 As DataColumn
        Private dcProStato_2 As DataColumn
        Private dcPIIIC_IdImmobile As DataColumn
        Private dcPIIIC_IdFab As DataColumn
        Private dcPIIIC_IdImmobile_2 As DataColumn
        Private dcPIIIC_IdFab_2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_661")
            InitClass()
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
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcPIIIC_NRata = Me.Columns("PIIIC_NRata")
            dcPIIIC_SpeArredo = Me.Columns("PIIIC_SpeArredo")
            dcPIIIC_Perc = Me.Columns("PIIIC_Perc")
            dcPIIIC_Importo = Me.Columns("PIIIC_Importo")
            dcPIIIC_Calc = Me.Columns("PIIIC_Calc")
            dcPIIIC_ImportoC2 = Me.Columns("PIIIC_ImportoC2")
            dcPIIIC_ImpoRata = Me.Columns("PIIIC_ImpoRata")
            dcPIIIC_NRata_2 = Me.Columns("PIIIC_NRata_2")
            dcPIIIC_SpeArredo_2 = Me.Columns("PIIIC_SpeArredo_2")
            dcPIIIC_Perc_2 = Me.Columns("PIIIC_Perc_2")
            dcPIIIC_Importo_2 = Me.Columns("PIIIC_Importo_2")
            dcPIIIC_Calc_2 = Me.Columns("PIIIC_Calc_2")
            dcPIIIC_ImportoC2_2 = Me.Columns("PIIIC_ImportoC2_2")
            dcPIIIC_ImpoRata_2 = Me.Columns("PIIIC_ImpoRata_2")
            dcProvenienza = Me.Columns("Provenienza")
            dcProCodFis = Me.Columns("ProCodFis")
            dcProStato = Me.Columns("ProStato")
            dcProvenienza_2 = Me.Columns("Provenienza_2")
            dcProCodFis_2 = Me.Columns("ProCodFis_2")
            dcProStato_2 = Me.Columns("ProStato_2")
            dcPIIIC_IdImmobile = Me.Columns("PIIIC_IdImmobile")
            dcPIIIC_IdFab = Me.Columns("PIIIC_IdFab")
            dcPIIIC_IdImmobile_2 = Me.Columns("PIIIC_IdImmobile_2")
            dcPIIIC_IdFab_2 = Me.Columns("PIIIC_IdFab_2")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcPIIIC_NRata = New DataColumn("PIIIC_NRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_NRata)
            dcPIIIC_SpeArredo = New DataColumn("PIIIC_SpeArredo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_SpeArredo)
            dcPIIIC_Perc = New DataColumn("PIIIC_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Perc)
            dcPIIIC_Importo = New DataColumn("PIIIC_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Importo)
            dcPIIIC_Calc = New DataColumn("PIIIC_Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Calc)
            dcPIIIC_ImportoC2 = New DataColumn("PIIIC_ImportoC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImportoC2)
            dcPIIIC_ImpoRata = New DataColumn("PIIIC_ImpoRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImpoRata)
            dcPIIIC_NRata_2 = New DataColumn("PIIIC_NRata_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_NRata_2)
            dcPIIIC_SpeArredo_2 = New DataColumn("PIIIC_SpeArredo_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_SpeArredo_2)
            dcPIIIC_Perc_2 = New DataColumn("PIIIC_Perc_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Perc_2)
            dcPIIIC_Importo_2 = New DataColumn("PIIIC_Importo_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Importo_2)
            dcPIIIC_Calc_2 = New DataColumn("PIIIC_Calc_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Calc_2)
            dcPIIIC_ImportoC2_2 = New DataColumn("PIIIC_ImportoC2_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImportoC2_2)
            dcPIIIC_ImpoRata_2 = New DataColumn("PIIIC_ImpoRata_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImpoRata_2)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza)
            dcProCodFis = New DataColumn("ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProCodFis.MaxLength = 11
            Me.Columns.Add(dcProCodFis)
            dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProStato)
            dcProvenienza_2 = New DataColumn("Provenienza_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza_2)
            dcProCodFis_2 = New DataColumn("ProCodFis_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProCodFis_2.MaxLength = 11
            Me.Columns.Add(dcProCodFis_2)
            dcProStato_2 = New DataColumn("ProStato_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProStato_2)
            dcPIIIC_IdImmobile = New DataColumn("PIIIC_IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_IdImmobile)
            dcPIIIC_IdFab = New DataColumn("PIIIC_IdFab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPIIIC_IdFab.MaxLength = 4
            Me.Columns.Add(dcPIIIC_IdFab)
            dcPIIIC_IdImmobile_2 = New DataColumn("PIIIC_IdImmobile_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_IdImmobile_2)
            dcPIIIC_IdFab_2 = New DataColumn("PIIIC_IdFab_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPIIIC_IdFab_2.MaxLength = 4
            Me.Columns.Add(dcPIIIC_IdFab_2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_661", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property PIIIC_NRataColumn() As DataColumn
            Get
                Return dcPIIIC_NRata
            End Get
        End Property

        Public ReadOnly Property PIIIC_SpeArredoColumn() As DataColumn
            Get
                Return dcPIIIC_SpeArredo
            End Get
        End Property

        Public ReadOnly Property PIIIC_PercColumn() As DataColumn
            Get
                Return dcPIIIC_Perc
            End Get
        End Property

        Public ReadOnly Property PIIIC_ImportoColumn() As DataColumn
            Get
                Return dcPIIIC_Importo
            End Get
        End Property

        Public ReadOnly Property PIIIC_CalcColumn() As DataColumn
            Get
                Return dcPIIIC_Calc
            End Get
        End Property

        Public ReadOnly Property PIIIC_ImportoC2Column() As DataColumn
            Get
                Return dcPIIIC_ImportoC2
            End Get
        End Property

        Public ReadOnly Property PIIIC_ImpoRataColumn() As DataColumn
            Get
                Return dcPIIIC_ImpoRata
            End Get
        End Property

        Public ReadOnly Property PIIIC_NRata_2Column() As DataColumn
            Get
                Return dcPIIIC_NRata_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_SpeArredo_2Column() As DataColumn
            Get
                Return dcPIIIC_SpeArredo_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_Perc_2Column() As DataColumn
            Get
                Return dcPIIIC_Perc_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_Importo_2Column() As DataColumn
            Get
                Return dcPIIIC_Importo_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_Calc_2Column() As DataColumn
            Get
                Return dcPIIIC_Calc_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_ImportoC2_2Column() As DataColumn
            Get
                Return dcPIIIC_ImportoC2_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_ImpoRata_2Column() As DataColumn
            Get
                Return dcPIIIC_ImpoRata_2
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return dcProCodFis
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return dcProStato
            End Get
        End Property

        Public ReadOnly Property Provenienza_2Column() As DataColumn
            Get
                Return dcProvenienza_2
            End Get
        End Property

        Public ReadOnly Property ProCodFis_2Column() As DataColumn
            Get
                Return dcProCodFis_2
            End Get
        End Property

        Public ReadOnly Property ProStato_2Column() As DataColumn
            Get
                Return dcProStato_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_IdImmobileColumn() As DataColumn
            Get
                Return dcPIIIC_IdImmobile
            End Get
        End Property

        Public ReadOnly Property PIIIC_IdFabColumn() As DataColumn
            Get
                Return dcPIIIC_IdFab
            End Get
        End Property

        Public ReadOnly Property PIIIC_IdImmobile_2Column() As DataColumn
            Get
                Return dcPIIIC_IdImmobile_2
            End Get
        End Property

        Public ReadOnly Property PIIIC_IdFab_2Column() As DataColumn
            Get
                Return dcPIIIC_IdFab_2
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_661Row
            Get
                Return CType(Me.Rows(index), _740_661Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim tab661 As _740_661DataTable = CType(MyBase.Clone(), _740_661DataTable)
            tab661.InitVars()
            Return tab661
        End Function

        Public Function New_740_661Row() As _740_661Row
            Return CType(Me.NewRow, _740_661Row)
        End Function

        Public Sub Remove_740_661Row(ByVal row As _740_661Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_661Row(ByVal row As _740_661Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_661Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_661Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, _
                                  ByVal ChiavePadreCustom As String, _
                                  ByVal ChiaveCustom As String, _
                                  ByVal Sys_NumArc As String, _
                                  ByVal Sys_Identity As Integer) As _740_661Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_661Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_661Row
        Inherits DataRowBase

        Private dt740_661 As _740_661DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_661 = CType(Me.Table, _740_661DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.FLAGColumn), _
                                         dt740_661.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.FLAGColumn), _
                            Value, _
                            dt740_661.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.DatVarColumn), _
                                         dt740_661.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.DatVarColumn), _
                            Value, _
                            dt740_661.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.OraVarColumn), _
                                         dt740_661.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.OraVarColumn), _
                            Value, _
                            dt740_661.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.FlagEditColumn), _
                                         dt740_661.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.FlagEditColumn), _
                            Value, _
                            dt740_661.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.ChiavePadreDicColumn), _
                                         dt740_661.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.ChiavePadreDicColumn), _
                            Value, _
                            dt740_661.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.ChiavePadreCustomColumn), _
                                         dt740_661.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.ChiavePadreCustomColumn), _
                            Value, _
                            dt740_661.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.ChiaveCustomColumn), _
                                         dt740_661.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.ChiaveCustomColumn), _
                            Value, _
                            dt740_661.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.CalcoloColumn), _
                                        dt740_661.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.CalcoloColumn), _
                            Value, _
                            dt740_661.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property PIIIC_NRata() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.PIIIC_NRataColumn), _
                                        dt740_661.PIIIC_NRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo " & _
                                         "associato alla colonna PIIIC_NRata della tabella " & _
                                         "740_661", Value.ToString))
                Else
                    Me.SetField(Me(dt740_661.PIIIC_NRataColumn), _
                                Value, _
                                dt740_661.PIIIC_NRataColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property PIIIC_SpeArredo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_SpeArredoColumn), _
                                      dt740_661.PIIIC_SpeArredoColumn.ColumnName, _
                                      False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_661.PIIIC_SpeArredoColumn), _
                            Value, _
                            dt740_661.PIIIC_SpeArredoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_SpeArredo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_SpeArredoColumn), _
                                      dt740_661.PIIIC_SpeArredoColumn.ColumnName, _
                                      bolNegative)
            End Get
        End Property

        Public Property PIIIC_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_PercColumn), _
                                      dt740_661.PIIIC_PercColumn.ColumnName, _
                                      False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_661.PIIIC_PercColumn), _
                            Value, _
                            dt740_661.PIIIC_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_PercColumn), _
                                      dt740_661.PIIIC_PercColumn.ColumnName, _
                                      bolNegative)
            End Get
        End Property

        Public Property PIIIC_Importo() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoColumn), _
                                       dt740_661.PIIIC_ImportoColumn.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_ImportoColumn), _
                            Value, _
                            dt740_661.PIIIC_ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoColumn), _
                                       dt740_661.PIIIC_ImportoColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_Calc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.PIIIC_CalcColumn), _
                                        dt740_661.PIIIC_CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.PIIIC_CalcColumn), _
                            Value, _
                            dt740_661.PIIIC_CalcColumn.ColumnName)
            End Set
        End Property

        Public Property PIIIC_ImportoC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoC2Column), _
                                       dt740_661.PIIIC_ImportoC2Column.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_ImportoC2Column), _
                            Value, _
                            dt740_661.PIIIC_ImportoC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_ImportoC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoC2Column), _
                                       dt740_661.PIIIC_ImportoC2Column.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_ImpoRata() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImpoRataColumn), _
                                       dt740_661.PIIIC_ImpoRataColumn.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_ImpoRataColumn), _
                            Value, _
                            dt740_661.PIIIC_ImpoRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_ImpoRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImpoRataColumn), _
                                       dt740_661.PIIIC_ImpoRataColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_NRata_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.PIIIC_NRata_2Column), _
                                        dt740_661.PIIIC_NRata_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9|10".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo " & _
                                         "associato alla colonna PIIIC_NRata_2 della tabella " & _
                                         "740_661", Value.ToString))
                Else
                    Me.SetField(Me(dt740_661.PIIIC_NRata_2Column), _
                                Value, _
                                dt740_661.PIIIC_NRata_2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property PIIIC_SpeArredo_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_SpeArredo_2Column), _
                                      dt740_661.PIIIC_SpeArredo_2Column.ColumnName, _
                                      False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_661.PIIIC_SpeArredo_2Column), _
                            Value, _
                            dt740_661.PIIIC_SpeArredo_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_SpeArredo_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_SpeArredo_2Column), _
                                      dt740_661.PIIIC_SpeArredo_2Column.ColumnName, _
                                      bolNegative)
            End Get
        End Property

        Public Property PIIIC_Perc_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_Perc_2Column), _
                                      dt740_661.PIIIC_Perc_2Column.ColumnName, _
                                      False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_661.PIIIC_Perc_2Column), _
                            Value, _
                            dt740_661.PIIIC_Perc_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_Perc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_661.PIIIC_Perc_2Column), _
                                      dt740_661.PIIIC_Perc_2Column.ColumnName, _
                                      bolNegative)
            End Get
        End Property

        Public Property PIIIC_Importo_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_Importo_2Column), _
                                       dt740_661.PIIIC_Importo_2Column.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_Importo_2Column), _
                            Value, _
                            dt740_661.PIIIC_Importo_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_Importo_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_Importo_2Column), _
                                       dt740_661.PIIIC_Importo_2Column.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_Calc_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.PIIIC_Calc_2Column), _
                                        dt740_661.PIIIC_Calc_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.PIIIC_Calc_2Column), _
                            Value, _
                            dt740_661.PIIIC_Calc_2Column.ColumnName)
            End Set
        End Property

        Public Property PIIIC_ImportoC2_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoC2_2Column), _
                                       dt740_661.PIIIC_ImportoC2_2Column.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_ImportoC2_2Column), _
                            Value, _
                            dt740_661.PIIIC_ImportoC2_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_ImportoC2_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImportoC2_2Column), _
                                       dt740_661.PIIIC_ImportoC2_2Column.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_ImpoRata_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImpoRata_2Column), _
                                       dt740_661.PIIIC_ImpoRata_2Column.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_ImpoRata_2Column), _
                            Value, _
                            dt740_661.PIIIC_ImpoRata_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_ImpoRata_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_ImpoRata_2Column), _
                                       dt740_661.PIIIC_ImpoRata_2Column.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.ProvenienzaColumn), _
                                        dt740_661.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.ProvenienzaColumn), _
                            Value, _
                            dt740_661.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ProCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.ProCodFisColumn), _
                                         dt740_661.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.ProCodFisColumn), _
                            Value, _
                            dt740_661.ProCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.ProStatoColumn), _
                                        dt740_661.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.ProStatoColumn), _
                            Value, _
                            dt740_661.ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.Provenienza_2Column), _
                                        dt740_661.Provenienza_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.Provenienza_2Column), _
                            Value, _
                            dt740_661.Provenienza_2Column.ColumnName)
            End Set
        End Property

        Public Property ProCodFis_2() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.ProCodFis_2Column), _
                                         dt740_661.ProCodFis_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.ProCodFis_2Column), _
                            Value, _
                            dt740_661.ProCodFis_2Column.ColumnName)
            End Set
        End Property

        Public Property ProStato_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_661.ProStato_2Column), _
                                        dt740_661.ProStato_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_661.ProStato_2Column), _
                            Value, _
                            dt740_661.ProStato_2Column.ColumnName)
            End Set
        End Property

        Public Property PIIIC_IdImmobile() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_IdImmobileColumn), _
                                       dt740_661.PIIIC_IdImmobileColumn.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_IdImmobileColumn), _
                            Value, _
                            dt740_661.PIIIC_IdImmobileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_IdImmobileColumn), _
                                       dt740_661.PIIIC_IdImmobileColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_IdFab() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.PIIIC_IdFabColumn), _
                                         dt740_661.PIIIC_IdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.PIIIC_IdFabColumn), _
                            Value, _
                            dt740_661.PIIIC_IdFabColumn.ColumnName)
            End Set
        End Property

        Public Property PIIIC_IdImmobile_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_IdImmobile_2Column), _
                                       dt740_661.PIIIC_IdImmobile_2Column.ColumnName, _
                                       False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_661.PIIIC_IdImmobile_2Column), _
                            Value, _
                            dt740_661.PIIIC_IdImmobile_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PIIIC_IdImmobile_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_661.PIIIC_IdImmobile_2Column), _
                                       dt740_661.PIIIC_IdImmobile_2Column.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property PIIIC_IdFab_2() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.PIIIC_IdFab_2Column), _
                                         dt740_661.PIIIC_IdFab_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.PIIIC_IdFab_2Column), _
                            Value, _
                            dt740_661.PIIIC_IdFab_2Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_661.Sys_NumArcColumn), _
                                         dt740_661.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_661.Sys_NumArcColumn), _
                            Value, _
                            dt740_661.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_661.Sys_IdentityColumn), _
                                      dt740_661.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_661.Sys_IdentityColumn), _
                            Value, _
                            dt740_661.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_661.Sys_NumDicColumn), _
                                      dt740_661.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_661.Sys_NumDicColumn), _
                            Value, _
                            dt740_661.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

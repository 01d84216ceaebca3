Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_166
    Inherits DataSetBase


    Private dt740_166 As _740_166DataTable

    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    '''<summary>
    '''Serialization c'tor
    '''</summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType([String]))

        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If ds.Tables("740_166") IsNot Nothing Then
                Tables.Add(New _740_166DataTable(ds.Tables("740_166")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If

        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_166 = CType(Tables("740_166"), _740_166DataTable)
        If dt740_166 IsNot Nothing Then dt740_166.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_166"
        Me.EnforceConstraints = True
        dt740_166 = New _740_166DataTable()
        Tables.Add(dt740_166)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each chkTB As DataTable In Tables
            If Object.Equals(chkTB.[GetType](), objtype) Then
                Return CType(chkTB, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_166() As _740_166DataTable
        Get
            Return dt740_166
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds740_166 As ds740_166 = CType(MyBase.Clone(), ds740_166)
        ds740_166.InitVars()
        Return ds740_166
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_166DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcP56_Codice As DataColumn
        Private dcP56_Anno As DataColumn
        Private dcP56_ImportoSpesa As DataColumn
        Private dcP56_Perc As DataColumn
        Private dcP56_Importo As DataColumn
        Private dcP56_ImportoCalc As DataColumn
        Private dcP56_PerC4 As DataColumn
        Private dcP56_Rata As DataColumn
        Private dcP56_Opzione As DataColumn
        Private dcP56_ImportoRata As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_166")
            Call InitClass()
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
            dcCalcolo = Columns("Calcolo")
            dcP56_Codice = Columns("P56_Codice")
            dcP56_Anno = Columns("P56_Anno")
            dcP56_ImportoSpesa = Columns("P56_ImportoSpesa")
            dcP56_Perc = Columns("P56_Perc")
            dcP56_Importo = Columns("P56_Importo")
            dcP56_ImportoCalc = Columns("P56_ImportoCalc")
            dcP56_PerC4 = Columns("P56_PerC4")
            dcP56_Rata = Columns("P56_Rata")
            dcP56_Opzione = Columns("P56_Opzione")
            dcP56_ImportoRata = Columns("P56_ImportoRata")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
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
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcP56_Codice = New DataColumn("P56_Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_Codice)
            dcP56_Anno = New DataColumn("P56_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP56_Anno.MaxLength = 4
            MyBase.Columns.Add(dcP56_Anno)
            dcP56_ImportoSpesa = New DataColumn("P56_ImportoSpesa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_ImportoSpesa)
            dcP56_Perc = New DataColumn("P56_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_Perc)
            dcP56_Importo = New DataColumn("P56_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_Importo)
            dcP56_ImportoCalc = New DataColumn("P56_ImportoCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_ImportoCalc)
            dcP56_PerC4 = New DataColumn("P56_PerC4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_PerC4)
            dcP56_Rata = New DataColumn("P56_Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_Rata)
            dcP56_Opzione = New DataColumn("P56_Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP56_Opzione.MaxLength = 1
            MyBase.Columns.Add(dcP56_Opzione)
            dcP56_ImportoRata = New DataColumn("P56_ImportoRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP56_ImportoRata)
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

            Constraints.Add(New UniqueConstraint("Uqc740_166", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property P56_CodiceColumn() As DataColumn
            Get
                Return dcP56_Codice
            End Get
        End Property

        Public ReadOnly Property P56_AnnoColumn() As DataColumn
            Get
                Return dcP56_Anno
            End Get
        End Property

        Public ReadOnly Property P56_ImportoSpesaColumn() As DataColumn
            Get
                Return dcP56_ImportoSpesa
            End Get
        End Property

        Public ReadOnly Property P56_PercColumn() As DataColumn
            Get
                Return dcP56_Perc
            End Get
        End Property

        Public ReadOnly Property P56_ImportoColumn() As DataColumn
            Get
                Return dcP56_Importo
            End Get
        End Property

        Public ReadOnly Property P56_ImportoCalcColumn() As DataColumn
            Get
                Return dcP56_ImportoCalc
            End Get
        End Property

        Public ReadOnly Property P56_PerC4Column() As DataColumn
            Get
                Return dcP56_PerC4
            End Get
        End Property

        Public ReadOnly Property P56_RataColumn() As DataColumn
            Get
                Return dcP56_Rata
            End Get
        End Property

        Public ReadOnly Property P56_OpzioneColumn() As DataColumn
            Get
                Return dcP56_Opzione
            End Get
        End Property

        Public ReadOnly Property P56_ImportoRataColumn() As DataColumn
            Get
                Return dcP56_ImportoRata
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

        Public Default ReadOnly Property Item(index As Integer) As _740_166Row
            Get
                Return CType(Rows(index), _740_166Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim t740_166 As _740_166DataTable = CType(MyBase.Clone(), _740_166DataTable)
            t740_166.InitVars()
            Return t740_166
        End Function

        Public Function New_740_166Row() As _740_166Row
            Return CType(NewRow(), _740_166Row)
        End Function

        Public Sub Remove_740_166Row(row As _740_166Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_166Row(row As _740_166Row)
            Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _740_166Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_166Row)
        End Function

        Public Function FindByKey(
             ChiavePadreDic As String,
             ChiavePadreCustom As String,
             ChiaveCustom As String,
             Sys_NumArc As String,
             Sys_Identity As Integer
         ) As _740_166Row
            Return CType(Rows.Find(New Object() {
                ChiavePadreDic,
                ChiavePadreCustom,
                ChiaveCustom,
                Sys_NumArc,
                Sys_Identity
            }), _740_166Row)
        End Function

    End Class
    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_166Row
        Inherits DataRowBase

        Private dt740_166 As _740_166DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_166 = CType(Table, _740_166DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_166.FLAGColumn), dt740_166.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.FLAGColumn), value, dt740_166.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_166.DatVarColumn), dt740_166.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.DatVarColumn), value, dt740_166.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_166.OraVarColumn), dt740_166.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.OraVarColumn), value, dt740_166.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_166.FlagEditColumn), dt740_166.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.FlagEditColumn), value, dt740_166.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_166.ChiavePadreDicColumn), dt740_166.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.ChiavePadreDicColumn), value, dt740_166.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_166.ChiavePadreCustomColumn), dt740_166.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.ChiavePadreCustomColumn), value, dt740_166.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_166.ChiaveCustomColumn), dt740_166.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.ChiaveCustomColumn), value, dt740_166.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt740_166.CalcoloColumn), dt740_166.CalcoloColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_166.CalcoloColumn), value, dt740_166.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Codice() As Short
            Get
                Return GetFieldShort(Me(dt740_166.P56_CodiceColumn), dt740_166.P56_CodiceColumn.ColumnName)
            End Get
            Set(value As Short)
                Dim arrList As String = "0|1|2|3|4|5"

                If Not arrList.Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice della tabella 740_166", value.ToString()))
                Else
                    SetField(Me(dt740_166.P56_CodiceColumn), value, dt740_166.P56_CodiceColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P56_Anno() As String
            Get
                Return GetFieldString(Me(dt740_166.P56_AnnoColumn), dt740_166.P56_AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                Dim arrList As String = "    |2019|2020|2021|2022|2023|2024"

                If value <> "" AndAlso Array.IndexOf(arrList.Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno della tabella 740_166", value))
                Else
                    SetField(Me(dt740_166.P56_AnnoColumn), value, dt740_166.P56_AnnoColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P56_ImportoSpesa() As Decimal
            Get
                Return GetFieldDec(Me(dt740_166.P56_ImportoSpesaColumn), dt740_166.P56_ImportoSpesaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_166.P56_ImportoSpesaColumn), value, dt740_166.P56_ImportoSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoSpesa(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_166.P56_ImportoSpesaColumn), dt740_166.P56_ImportoSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt740_166.P56_PercColumn), dt740_166.P56_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_166.P56_PercColumn), value, dt740_166.P56_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_166.P56_PercColumn), dt740_166.P56_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_Importo() As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoColumn), dt740_166.P56_ImportoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_166.P56_ImportoColumn), value, dt740_166.P56_ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_Importo(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoColumn), dt740_166.P56_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_ImportoCalc() As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoCalcColumn), dt740_166.P56_ImportoCalcColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_166.P56_ImportoCalcColumn), value, dt740_166.P56_ImportoCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoCalc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoCalcColumn), dt740_166.P56_ImportoCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_PerC4() As Short
            Get
                Return GetFieldShort(Me(dt740_166.P56_PerC4Column), dt740_166.P56_PerC4Column.ColumnName)
            End Get
            Set(value As Short)
                Dim arrList As String = "0|1|2|3"

                If Not arrList.Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_PerC4 della tabella 740_166", value.ToString()))
                Else
                    SetField(Me(dt740_166.P56_PerC4Column), value, dt740_166.P56_PerC4Column.ColumnName)
                End If

            End Set
        End Property

        Public Property P56_Rata() As Short
            Get
                Return GetFieldShort(Me(dt740_166.P56_RataColumn), dt740_166.P56_RataColumn.ColumnName)
            End Get
            Set(value As Short)
                Dim arrList As String = "0|2|3"

                If Not arrList.Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata della tabella 740_166", value.ToString()))
                Else
                    SetField(Me(dt740_166.P56_RataColumn), value, dt740_166.P56_RataColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P56_Opzione() As String
            Get
                Return GetFieldString(Me(dt740_166.P56_OpzioneColumn), dt740_166.P56_OpzioneColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.P56_OpzioneColumn), value, dt740_166.P56_OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property P56_ImportoRata() As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoRataColumn), dt740_166.P56_ImportoRataColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_166.P56_ImportoRataColumn), value, dt740_166.P56_ImportoRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoRata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_166.P56_ImportoRataColumn), dt740_166.P56_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_166.Sys_NumArcColumn), dt740_166.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_166.Sys_NumArcColumn), value, dt740_166.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_166.Sys_IdentityColumn), dt740_166.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt740_166.Sys_IdentityColumn), value, dt740_166.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_166.Sys_NumDicColumn), dt740_166.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt740_166.Sys_NumDicColumn), value, dt740_166.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class

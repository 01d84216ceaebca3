Option Strict Off
Option Explicit On

Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_164
    Inherits DataSetBase

    Private dt740_164 As _740_164DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            Dim schemaReader As New XmlTextReader(New IO.StringReader(strSchema))
            schemaReader.DtdProcessing = DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (ds.Tables("740_164") IsNot Nothing) Then
                Me.Tables.Add(New _740_164DataTable(ds.Tables("740_164")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_164 = CType(Me.Tables("740_164"), _740_164DataTable)
        If Not dt740_164 Is Nothing Then dt740_164.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_164"
        Me.EnforceConstraints = True

        dt740_164 = New _740_164DataTable
        Me.Tables.Add(dt740_164)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_164() As _740_164DataTable
        Get
            Return dt740_164
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_164
        ds = CType(MyBase.Clone, ds740_164)
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_164DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcNome As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcTipoDich As DataColumn
        Private dcQuaA As DataColumn
        Private dcQuaB As DataColumn
        Private dcQuaC As DataColumn
        Private dcQuaE As DataColumn
        Private dcQuaF As DataColumn
        Private dcQuaG As DataColumn
        Private dcQuaH As DataColumn
        Private dcQuaL As DataColumn
        Private dcQuaN As DataColumn
        Private dcQuaP As DataColumn
        Private dcQuaR As DataColumn
        Private dcQuaLM As DataColumn
        Private dcQuaLC As DataColumn
        Private dcQuaNR As DataColumn
        Private dcPiuAnni As DataColumn
        Private dcDataAcq As DataColumn
        Private dcDelega As DataColumn
        Private dcDI As DataColumn
        Private dcAnno As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("740_164")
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
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcCodice = Me.Columns("Codice")
            dcNome = Me.Columns("Nome")
            dcKeyCodFis = Me.Columns("KeyCodFis")
            dcTipoDich = Me.Columns("TipoDich")
            dcQuaA = Me.Columns("QuaA")
            dcQuaB = Me.Columns("QuaB")
            dcQuaC = Me.Columns("QuaC")
            dcQuaE = Me.Columns("QuaE")
            dcQuaF = Me.Columns("QuaF")
            dcQuaG = Me.Columns("QuaG")
            dcQuaH = Me.Columns("QuaH")
            dcQuaL = Me.Columns("QuaL")
            dcQuaN = Me.Columns("QuaN")
            dcQuaP = Me.Columns("QuaP")
            dcQuaR = Me.Columns("QuaR")
            dcQuaLM = Me.Columns("QuaLM")
            dcQuaLC = Me.Columns("QuaLC")
            dcQuaNR = Me.Columns("QuaNR")
            dcPiuAnni = Me.Columns("PiuAnni")
            dcDataAcq = Me.Columns("DataAcq")
            dcDelega = Me.Columns("Delega")
            dcDI = Me.Columns("DI")
            dcAnno = Me.Columns("Anno")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 8
            dcCodice.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodice)
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 60
            dcNome.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNome)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodFis)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDich)
            dcQuaA = New DataColumn("QuaA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaA.MaxLength = 1
            dcQuaA.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaA)
            dcQuaB = New DataColumn("QuaB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaB.MaxLength = 1
            dcQuaB.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaB)
            dcQuaC = New DataColumn("QuaC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaC.MaxLength = 1
            dcQuaC.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaC)
            dcQuaE = New DataColumn("QuaE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaE.MaxLength = 1
            dcQuaE.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaE)
            dcQuaF = New DataColumn("QuaF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaF.MaxLength = 1
            dcQuaF.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaF)
            dcQuaG = New DataColumn("QuaG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaG.MaxLength = 1
            dcQuaG.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaG)
            dcQuaH = New DataColumn("QuaH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaH.MaxLength = 1
            dcQuaH.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaH)
            dcQuaL = New DataColumn("QuaL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaL.MaxLength = 1
            dcQuaL.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaL)
            dcQuaN = New DataColumn("QuaN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaN.MaxLength = 1
            dcQuaN.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaN)
            dcQuaP = New DataColumn("QuaP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaP.MaxLength = 1
            dcQuaP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaP)
            dcQuaR = New DataColumn("QuaR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaR.MaxLength = 1
            dcQuaR.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaR)
            dcQuaLM = New DataColumn("QuaLM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaLM.MaxLength = 1
            dcQuaLM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaLM)
            dcQuaLC = New DataColumn("QuaLC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaLC.MaxLength = 1
            dcQuaLC.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaLC)
            dcQuaNR = New DataColumn("QuaNR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuaNR.MaxLength = 1
            dcQuaNR.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcQuaNR)
            dcPiuAnni = New DataColumn("PiuAnni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPiuAnni.MaxLength = 1
            dcPiuAnni.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPiuAnni)
            dcDataAcq = New DataColumn("DataAcq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataAcq.MaxLength = 8
            Me.Columns.Add(dcDataAcq)
            dcDelega = New DataColumn("Delega", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDelega.MaxLength = 1
            Me.Columns.Add(dcDelega)
            dcDI = New DataColumn("DI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDI.MaxLength = 1
            Me.Columns.Add(dcDI)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_164", New DataColumn() {dcCodice, dcSys_NumArc}, True))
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
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property
        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property QuaAColumn() As DataColumn
            Get
                Return dcQuaA
            End Get
        End Property
        Public ReadOnly Property QuaBColumn() As DataColumn
            Get
                Return dcQuaB
            End Get
        End Property
        Public ReadOnly Property QuaCColumn() As DataColumn
            Get
                Return dcQuaC
            End Get
        End Property
        Public ReadOnly Property QuaEColumn() As DataColumn
            Get
                Return dcQuaE
            End Get
        End Property
        Public ReadOnly Property QuaFColumn() As DataColumn
            Get
                Return dcQuaF
            End Get
        End Property
        Public ReadOnly Property QuaGColumn() As DataColumn
            Get
                Return dcQuaG
            End Get
        End Property
        Public ReadOnly Property QuaHColumn() As DataColumn
            Get
                Return dcQuaH
            End Get
        End Property
        Public ReadOnly Property QuaLColumn() As DataColumn
            Get
                Return dcQuaL
            End Get
        End Property
        Public ReadOnly Property QuaNColumn() As DataColumn
            Get
                Return dcQuaN
            End Get
        End Property
        Public ReadOnly Property QuaPColumn() As DataColumn
            Get
                Return dcQuaP
            End Get
        End Property
        Public ReadOnly Property QuaRColumn() As DataColumn
            Get
                Return dcQuaR
            End Get
        End Property
        Public ReadOnly Property QuaLMColumn() As DataColumn
            Get
                Return dcQuaLM
            End Get
        End Property
        Public ReadOnly Property QuaLCColumn() As DataColumn
            Get
                Return dcQuaLC
            End Get
        End Property
        Public ReadOnly Property QuaNRColumn() As DataColumn
            Get
                Return dcQuaNR
            End Get
        End Property
        Public ReadOnly Property PiuAnniColumn() As DataColumn
            Get
                Return dcPiuAnni
            End Get
        End Property
        Public ReadOnly Property DataAcqColumn() As DataColumn
            Get
                Return dcDataAcq
            End Get
        End Property
        Public ReadOnly Property DelegaColumn() As DataColumn
            Get
                Return dcDelega
            End Get
        End Property
        Public ReadOnly Property DIColumn() As DataColumn
            Get
                Return dcDI
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_164Row
            Get
                Return CType(Me.Rows(index), _740_164Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            Dim dt As _740_164DataTable
            dt = CType(MyBase.Clone, _740_164DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_164Row() As _740_164Row
            Return CType(Me.NewRow, _740_164Row)
        End Function
        Public Sub Remove_740_164Row(ByVal row As _740_164Row)
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_740_164Row(ByVal row As _740_164Row)
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_164Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_164Row)
        End Function
        Public Function FindByKey(ByVal Codice As String, ByVal Sys_NumArc As String) As _740_164Row
            Return CType(Me.Rows.Find(New Object() {Codice, Sys_NumArc}), _740_164Row)
        End Function

    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_164Row
        Inherits DataRowBase

        Private dt740_164 As _740_164DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_164 = CType(Me.Table, _740_164DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.FLAGColumn
                dValue = MyBase.Item(dColumn)
                FLAG = Me.GetFieldString(Of Object)(dValue, dt740_164.FLAGColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.FLAGColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.FLAGColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DatVarColumn
                dValue = MyBase.Item(dColumn)
                DatVar = Me.GetFieldString(Of Object)(dValue, dt740_164.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DatVarColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.DatVarColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.OraVarColumn
                dValue = MyBase.Item(dColumn)
                OraVar = Me.GetFieldString(Of Object)(dValue, dt740_164.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.OraVarColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.OraVarColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.FlagEditColumn
                dValue = MyBase.Item(dColumn)
                FlagEdit = Me.GetFieldString(Of Object)(dValue, dt740_164.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.FlagEditColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.FlagEditColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Codice() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.CodiceColumn
                dValue = MyBase.Item(dColumn)
                Codice = Me.GetFieldString(Of Object)(dValue, dt740_164.CodiceColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.CodiceColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.CodiceColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Nome() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.NomeColumn
                dValue = MyBase.Item(dColumn)
                Nome = Me.GetFieldString(Of Object)(dValue, dt740_164.NomeColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.NomeColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.NomeColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.KeyCodFisColumn
                dValue = MyBase.Item(dColumn)
                KeyCodFis = Me.GetFieldString(Of Object)(dValue, dt740_164.KeyCodFisColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.KeyCodFisColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.KeyCodFisColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property TipoDich() As Short
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.TipoDichColumn
                dValue = MyBase.Item(dColumn)
                TipoDich = Me.GetFieldShort(Of Object)(dValue, dt740_164.TipoDichColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As Short)
                Dim sValore As String = "0|1|2|3|4|5"

                Dim ValoreCombo As String = Value.ToString
                If sValore.Contains(ValoreCombo) Then
                    Dim dColumn As DataColumn
                    Dim dValue As Object
                    dColumn = dt740_164.TipoDichColumn
                    dValue = MyBase.Item(dColumn)
                    Me.SetField(Of Short)(dValue, Value, dt740_164.TipoDichColumn.ColumnName)
                    MyBase.Item(dColumn) = dValue
                    dValue = Nothing
                Else
                    MsgBox("Il valore " + ValoreCombo + " non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 740_164")
                End If

            End Set
        End Property

        Public Property QuaA() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaAColumn
                dValue = MyBase.Item(dColumn)
                QuaA = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaAColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaAColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaAColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaB() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaBColumn
                dValue = MyBase.Item(dColumn)
                QuaB = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaBColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaBColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaBColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaC() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaCColumn
                dValue = MyBase.Item(dColumn)
                QuaC = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaCColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaCColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaCColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaE() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaEColumn
                dValue = MyBase.Item(dColumn)
                QuaE = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaEColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaEColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaEColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaF() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaFColumn
                dValue = MyBase.Item(dColumn)
                QuaF = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaFColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaFColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaFColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaG() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaGColumn
                dValue = MyBase.Item(dColumn)
                QuaG = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaGColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaGColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaGColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaH() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaHColumn
                dValue = MyBase.Item(dColumn)
                QuaH = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaHColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaHColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaHColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaL() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLColumn
                dValue = MyBase.Item(dColumn)
                QuaL = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaLColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaLColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaN() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaNColumn
                dValue = MyBase.Item(dColumn)
                QuaN = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaNColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaNColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaNColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaP() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaPColumn
                dValue = MyBase.Item(dColumn)
                QuaP = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaPColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaPColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaPColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaR() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaRColumn
                dValue = MyBase.Item(dColumn)
                QuaR = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaRColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaRColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaRColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaLM() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLMColumn
                dValue = MyBase.Item(dColumn)
                QuaLM = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaLMColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLMColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaLMColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaLC() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLCColumn
                dValue = MyBase.Item(dColumn)
                QuaLC = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaLCColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaLCColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaLCColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property QuaNR() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaNRColumn
                dValue = MyBase.Item(dColumn)
                QuaNR = Me.GetFieldString(Of Object)(dValue, dt740_164.QuaNRColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.QuaNRColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.QuaNRColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property PiuAnni() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.PiuAnniColumn
                dValue = MyBase.Item(dColumn)
                PiuAnni = Me.GetFieldString(Of Object)(dValue, dt740_164.PiuAnniColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.PiuAnniColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.PiuAnniColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property DataAcq() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DataAcqColumn
                dValue = MyBase.Item(dColumn)
                DataAcq = Me.GetFieldString(Of Object)(dValue, dt740_164.DataAcqColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DataAcqColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.DataAcqColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Delega() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DelegaColumn
                dValue = MyBase.Item(dColumn)
                Delega = Me.GetFieldString(Of Object)(dValue, dt740_164.DelegaColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DelegaColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.DelegaColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property DI() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DIColumn
                dValue = MyBase.Item(dColumn)
                DI = Me.GetFieldString(Of Object)(dValue, dt740_164.DIColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.DIColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.DIColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Anno() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.AnnoColumn
                dValue = MyBase.Item(dColumn)
                Anno = Me.GetFieldString(Of Object)(dValue, dt740_164.AnnoColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.AnnoColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.AnnoColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.Sys_NumArcColumn
                dValue = MyBase.Item(dColumn)
                Sys_NumArc = Me.GetFieldString(Of Object)(dValue, dt740_164.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As String)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.Sys_NumArcColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of String)(dValue, Value, dt740_164.Sys_NumArcColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.Sys_IdentityColumn
                dValue = MyBase.Item(dColumn)
                Sys_Identity = Me.GetFieldInt(Of Object)(dValue, dt740_164.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dColumn), dValue) Then MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Get
            Set(ByVal Value As Integer)
                Dim dColumn As DataColumn
                Dim dValue As Object
                dColumn = dt740_164.Sys_IdentityColumn
                dValue = MyBase.Item(dColumn)
                Me.SetField(Of Integer)(dValue, Value, dt740_164.Sys_IdentityColumn.ColumnName)
                MyBase.Item(dColumn) = dValue
                dValue = Nothing
            End Set
        End Property

    End Class
End Class

Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_143
Inherits DataSetBase

    Private dt740_143 As _740_143DataTable


    Public Sub New()
        MyBase.New()
        Call InitClass()

    End Sub 'New

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim objDs As DataSet = New DataSet()
            objDs.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If objDs.Tables("740_143") IsNot Nothing Then
                Tables.Add(New _740_143DataTable(objDs.Tables("740_143")))
            End If
            Me.DataSetName = objDs.DataSetName
            Me.EnforceConstraints = objDs.EnforceConstraints
            Me.Merge(objDs, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If
        MyBase.GetSerializationData(info, context)

    End Sub 'New

    Friend Sub InitVars()
        dt740_143 = CType(Tables("740_143"), _740_143DataTable)
        If dt740_143 IsNot Nothing Then
            Call dt740_143.InitVars()
        End If
    End Sub 'InitVars


    Private Sub InitClass()
        DataSetName = "ds740_143"
        EnforceConstraints = True

        dt740_143 = New _740_143DataTable()
        Tables.Add(dt740_143)
    End Sub 'InitClass

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objtable As DataTable In Tables
            If objtable.GetType().Equals(objtype) Then Return objtable
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_143() As _740_143DataTable
        Get
            Return Me.dt740_143
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim objds As ds740_143 = CType(MyBase.Clone(), ds740_143)
        objds.InitVars()
        Return objds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_143DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Private DataColumn"
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParent As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcDetrazD As DataColumn
        Private dcFlagDetr As DataColumn
        Private dcDetrazC As DataColumn
        Private dcDatNas As DataColumn
        Private dcNumMesMan As DataColumn
        Private dcNumMes As DataColumn
        Private dcCodFis As DataColumn
        Private dcCodCom As DataColumn
        Private dcSesso As DataColumn
        Private dcAffidamento As DataColumn
        Private dcAffidoPre As DataColumn
        Private dcNumMesManMarMax As DataColumn
        Private dcNumMesMarMax As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region 'Private DataColumn


        Friend Sub New()
            MyBase.New("740_143")
            Call InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcParent = MyBase.Columns("Parent")
            dcCognome = MyBase.Columns("Cognome")
            dcNome = MyBase.Columns("Nome")
            dcDetrazD = MyBase.Columns("DetrazD")
            dcFlagDetr = MyBase.Columns("FlagDetr")
            dcDetrazC = MyBase.Columns("DetrazC")
            dcDatNas = MyBase.Columns("DatNas")
            dcNumMesMan = MyBase.Columns("NumMesMan")
            dcNumMes = MyBase.Columns("NumMes")
            dcCodFis = MyBase.Columns("CodFis")
            dcCodCom = MyBase.Columns("CodCom")
            dcSesso = MyBase.Columns("Sesso")
            dcAffidamento = MyBase.Columns("Affidamento")
            dcAffidoPre = MyBase.Columns("AffidoPre")
            dcNumMesManMarMax = MyBase.Columns("NumMesManMarMax")
            dcNumMesMarMax = MyBase.Columns("NumMesMarMax")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcParent = New DataColumn("Parent", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParent.MaxLength = 2
            MyBase.Columns.Add(dcParent)
            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 15
            MyBase.Columns.Add(dcCognome)
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 15
            MyBase.Columns.Add(dcNome)
            dcDetrazD = New DataColumn("DetrazD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazD)
            dcFlagDetr = New DataColumn("FlagDetr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagDetr.MaxLength = 1
            MyBase.Columns.Add(dcFlagDetr)
            dcDetrazC = New DataColumn("DetrazC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDetrazC)
            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8
            MyBase.Columns.Add(dcDatNas)
            dcNumMesMan = New DataColumn("NumMesMan", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMesMan)
            dcNumMes = New DataColumn("NumMes", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMes)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)
            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSesso.MaxLength = 1
            MyBase.Columns.Add(dcSesso)
            dcAffidamento = New DataColumn("Affidamento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAffidamento.MaxLength = 1
            MyBase.Columns.Add(dcAffidamento)
            dcAffidoPre = New DataColumn("AffidoPre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAffidoPre.MaxLength = 1
            MyBase.Columns.Add(dcAffidoPre)
            dcNumMesManMarMax = New DataColumn("NumMesManMarMax", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMesManMarMax)
            dcNumMesMarMax = New DataColumn("NumMesMarMax", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMesMarMax)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_143", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property ParentColumn() As DataColumn
            Get
                Return dcParent
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        Public ReadOnly Property DetrazDColumn() As DataColumn
            Get
                Return dcDetrazD
            End Get
        End Property

        Public ReadOnly Property FlagDetrColumn() As DataColumn
            Get
                Return dcFlagDetr
            End Get
        End Property

        Public ReadOnly Property DetrazCColumn() As DataColumn
            Get
                Return dcDetrazC
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property

        Public ReadOnly Property NumMesManColumn() As DataColumn
            Get
                Return dcNumMesMan
            End Get
        End Property

        Public ReadOnly Property NumMesColumn() As DataColumn
            Get
                Return dcNumMes
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property

        Public ReadOnly Property AffidamentoColumn() As DataColumn
            Get
                Return dcAffidamento
            End Get
        End Property

        Public ReadOnly Property AffidoPreColumn() As DataColumn
            Get
                Return dcAffidoPre
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMaxColumn() As DataColumn
            Get
                Return dcNumMesManMarMax
            End Get
        End Property

        Public ReadOnly Property NumMesMarMaxColumn() As DataColumn
            Get
                Return dcNumMesMarMax
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_143Row
            Get
                Return CType(Rows(index), _740_143Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim objds As _740_143DataTable = CType(MyBase.Clone(), _740_143DataTable)
            objds.InitVars()
            Return objds
        End Function

        Public Function New_740_143Row() As _740_143Row
            Return CType(NewRow(), _740_143Row)
        End Function

        Public Sub Remove_740_143Row(ByVal row As _740_143Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_143Row(ByVal row As _740_143Row)
            Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_143Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_143Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_143Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_143Row)
        End Function
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_143Row
        Inherits DataRowBase

        Private dt740_143 As _740_143DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_143 = CType(Me.Table, _740_143DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dt740_143.FLAGColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.FLAGColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.FLAGColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim col As DataColumn = dt740_143.ChiavePadreColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.ChiavePadreColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.ChiavePadreColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_143.ChiaveCustomColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.ChiaveCustomColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.ChiaveCustomColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = dt740_143.ChiaveMovColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.ChiaveMovColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.ChiaveMovColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Parent() As String
            Get
                Dim col As DataColumn = dt740_143.ParentColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.ParentColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.ParentColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.ParentColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Dim col As DataColumn = dt740_143.CognomeColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.CognomeColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.CognomeColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.CognomeColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Nome() As String
            Get
                Dim col As DataColumn = dt740_143.NomeColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.NomeColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.NomeColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.NomeColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property DetrazD() As Decimal
            Get
                Dim col As DataColumn = dt740_143.DetrazDColumn
                Dim objVal As Object = (Me(col))
                Dim value As Decimal = MyBase.GetFieldDec(objVal, dt740_143.DetrazDColumn.ColumnName, False)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_143.DetrazDColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.DetrazDColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property
        Public ReadOnly Property DetrazD(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_143.DetrazDColumn
                Dim objVal As Object = (Me(col))
                Dim value As Decimal = MyBase.GetFieldDec(objVal, dt740_143.DetrazDColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
        End Property

        Public Property FlagDetr() As String
            Get
                Dim col As DataColumn = dt740_143.FlagDetrColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.FlagDetrColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.FlagDetrColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.FlagDetrColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property DetrazC() As Decimal
            Get
                Dim col As DataColumn = dt740_143.DetrazCColumn
                Dim objVal As Object = (Me(col))
                Dim value As Decimal = MyBase.GetFieldDec(objVal, dt740_143.DetrazCColumn.ColumnName, False)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_143.DetrazCColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.DetrazCColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property
        Public ReadOnly Property DetrazC(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_143.DetrazCColumn
                Dim objVal As Object = (Me(col))
                Dim value As Decimal = MyBase.GetFieldDec(objVal, dt740_143.DetrazCColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
        End Property

        Public Property DatNas() As String
            Get
                Dim col As DataColumn = dt740_143.DatNasColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.DatNasColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.DatNasColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.DatNasColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property NumMesMan() As Int16
            Get
                Dim col As DataColumn = dt740_143.NumMesManColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int16 = MyBase.GetFieldShort(objVal, dt740_143.NumMesManColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_143.NumMesManColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.NumMesManColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property NumMes() As Int16
            Get
                Dim col As DataColumn = dt740_143.NumMesColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int16 = MyBase.GetFieldShort(objVal, dt740_143.NumMesColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_143.NumMesColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.NumMesColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Dim col As DataColumn = dt740_143.CodFisColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.CodFisColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.CodFisColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.CodFisColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Dim col As DataColumn = dt740_143.CodComColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.CodComColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.CodComColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.CodComColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Sesso() As String
            Get
                Dim col As DataColumn = dt740_143.SessoColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.SessoColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.SessoColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.SessoColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Affidamento() As String
            Get
                Dim col As DataColumn = dt740_143.AffidamentoColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.AffidamentoColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.AffidamentoColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.AffidamentoColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property AffidoPre() As String
            Get
                Dim col As DataColumn = dt740_143.AffidoPreColumn
                Dim objVal As Object = (Me(col))
                Dim value As String = MyBase.GetFieldString(objVal, dt740_143.AffidoPreColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_143.AffidoPreColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.AffidoPreColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property NumMesManMarMax() As Int16
            Get
                Dim col As DataColumn = dt740_143.NumMesManMarMaxColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int16 = MyBase.GetFieldShort(objVal, dt740_143.NumMesManMarMaxColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_143.NumMesManMarMaxColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.NumMesManMarMaxColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property NumMesMarMax() As Int16
            Get
                Dim col As DataColumn = dt740_143.NumMesMarMaxColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int16 = MyBase.GetFieldShort(objVal, dt740_143.NumMesMarMaxColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_143.NumMesMarMaxColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.NumMesMarMaxColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim col As DataColumn = dt740_143.Sys_IdentityColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int32 = MyBase.GetFieldInt(objVal, dt740_143.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int32)
                Dim col As DataColumn = dt740_143.Sys_IdentityColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.Sys_IdentityColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Dim col As DataColumn = dt740_143.Sys_ProcessIdColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int32 = MyBase.GetFieldInt(objVal, dt740_143.Sys_ProcessIdColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int32)
                Dim col As DataColumn = dt740_143.Sys_ProcessIdColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.Sys_ProcessIdColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Dim col As DataColumn = dt740_143.Sys_UserNumberColumn
                Dim objVal As Object = (Me(col))
                Dim value As Int32 = MyBase.GetFieldInt(objVal, dt740_143.Sys_UserNumberColumn.ColumnName)
                If Not Object.Equals(Me(col), objVal) Then Me(col) = objVal
                Return value
            End Get
            Set(ByVal Value As Int32)
                Dim col As DataColumn = dt740_143.Sys_UserNumberColumn
                Dim objVal As Object = (Me(col))
                MyBase.SetField(objVal, Value, dt740_143.Sys_UserNumberColumn.ColumnName)
                Me(col) = objVal
            End Set
        End Property


    End Class

End Class

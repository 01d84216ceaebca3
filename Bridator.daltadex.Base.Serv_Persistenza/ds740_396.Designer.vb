Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_396
    Inherits DataSetBase

#Region " Define DataTable and DataRow "
    <DebuggerStepThrough()> _
    Public Class _740_396DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        'declare the column objects
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_396")
            MyClass.InitClass()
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
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcDenomDip = MyBase.Columns("DenomDip")
            Me.dcDatPart = MyBase.Columns("DatPart")
            Me.dcDatArr = MyBase.Columns("DatArr")
            Me.dcNumGG = MyBase.Columns("NumGG")
            Me.dcEstremiDoc = MyBase.Columns("EstremiDoc")
            Me.dcCodComDest = MyBase.Columns("CodComDest")
            Me.dcComDest = MyBase.Columns("ComDest")
            Me.dcProDest = MyBase.Columns("ProDest")
            Me.dcCapDest = MyBase.Columns("CapDest")
            Me.dcIndDest = MyBase.Columns("IndDest")
            Me.dcTipo = MyBase.Columns("Tipo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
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
            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDenomDip)
            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPart)
            Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatArr)
            Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGG)
            Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(Me.dcEstremiDoc)
            Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComDest)
            Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            MyBase.Columns.Add(Me.dcComDest)
            Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            MyBase.Columns.Add(Me.dcProDest)
            Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapDest)
            Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndDest)
            Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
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

            Dim cs As New UniqueConstraint("Uqc740_396", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True)
            MyBase.Constraints.Add(cs)

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return Me.dcDenomDip
            End Get
        End Property

        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return Me.dcDatPart
            End Get
        End Property

        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return Me.dcDatArr
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return Me.dcNumGG
            End Get
        End Property

        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return Me.dcEstremiDoc
            End Get
        End Property

        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return Me.dcCodComDest
            End Get
        End Property

        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return Me.dcComDest
            End Get
        End Property

        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return Me.dcProDest
            End Get
        End Property

        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return Me.dcCapDest
            End Get
        End Property

        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return Me.dcIndDest
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_396Row
            Get
                Return CType(Me.Rows(index), _740_396Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_396DataTable = CType(MyBase.Clone, _740_396DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_396Row() As _740_396Row
            Return CType(Me.NewRow, _740_396Row)
        End Function

        Public Sub Remove_740_396Row(ByVal row As _740_396Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_396Row(ByVal row As _740_396Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_396Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_396Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_396Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_396Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Public Class _740_396Row
        Inherits DataRowBase

        Private dt740_396 As _740_396DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_396 = CType(Me.Table, _740_396DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.FLAGColumn), dt740_396.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.FLAGColumn), Value, dt740_396.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.DatVarColumn), dt740_396.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.DatVarColumn), Value, dt740_396.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.OraVarColumn), dt740_396.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.OraVarColumn), Value, dt740_396.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.FlagEditColumn), dt740_396.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.FlagEditColumn), Value, dt740_396.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ChiavePadreDicColumn), dt740_396.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ChiavePadreDicColumn), Value, dt740_396.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ChiavePadreCustomColumn), dt740_396.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ChiavePadreCustomColumn), Value, dt740_396.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ChiavePadreMovColumn), dt740_396.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ChiavePadreMovColumn), Value, dt740_396.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ChiaveCustomColumn), dt740_396.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ChiaveCustomColumn), Value, dt740_396.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ChiaveMovColumn), dt740_396.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ChiaveMovColumn), Value, dt740_396.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_396.CalcoloColumn), dt740_396.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If "0|1".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_396", Value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(dt740_396.CalcoloColumn), Value, dt740_396.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DenomDip() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.DenomDipColumn), dt740_396.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.DenomDipColumn), Value, dt740_396.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property DatPart() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.DatPartColumn), dt740_396.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.DatPartColumn), Value, dt740_396.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.DatArrColumn), dt740_396.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.DatArrColumn), Value, dt740_396.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_396.NumGGColumn), dt740_396.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(MyBase.Item(dt740_396.NumGGColumn), Value, dt740_396.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.EstremiDocColumn), dt740_396.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.EstremiDocColumn), Value, dt740_396.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.CodComDestColumn), dt740_396.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.CodComDestColumn), Value, dt740_396.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ComDestColumn), dt740_396.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ComDestColumn), Value, dt740_396.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.ProDestColumn), dt740_396.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.ProDestColumn), Value, dt740_396.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.CapDestColumn), dt740_396.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.CapDestColumn), Value, dt740_396.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.IndDestColumn), dt740_396.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.IndDestColumn), Value, dt740_396.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_396.TipoColumn), dt740_396.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_396", Value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(dt740_396.TipoColumn), Value, dt740_396.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_396.ProvenienzaColumn), dt740_396.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(MyBase.Item(dt740_396.ProvenienzaColumn), Value, dt740_396.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_396.Sys_NumArcColumn), dt740_396.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_396.Sys_NumArcColumn), Value, dt740_396.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_396.Sys_IdentityColumn), dt740_396.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(MyBase.Item(dt740_396.Sys_IdentityColumn), Value, dt740_396.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_396.Sys_NumDicColumn), dt740_396.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(MyBase.Item(dt740_396.Sys_NumDicColumn), Value, dt740_396.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

#Region " Virtual Methods "
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    Public Sub New()
        MyClass.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim Schema As String
        Dim ds As System.Data.DataSet
        Schema = info.GetValue("XmlSchema", GetType(String))
        If Not (Schema Is Nothing) Then
            ds = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(Schema)))
            If Not (ds.Tables("740_396") Is Nothing) Then
                MyBase.Tables.Add(New _740_396DataTable(ds.Tables("740_396")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        Me.dt740_396 = CType(Me.Tables("740_396"), _740_396DataTable)
        If Not (Me.dt740_396 Is Nothing) Then
            Me.dt740_396.InitVars()
        End If


    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_396"
        Me.EnforceConstraints = True
        Me.dt740_396 = New _740_396DataTable()
        MyBase.Tables.Add(Me.dt740_396)

    End Sub

    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each itm As DataTable In MyBase.Tables
            If itm.GetType.Equals(objtype) Then Return DirectCast(itm, DataTableBase)
        Next
        Return Nothing
    End Function

    Private dt740_396 As _740_396DataTable

    Public ReadOnly Property _740_396() As _740_396DataTable
        Get
            Return Me.dt740_396
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_396 = CType(MyBase.Clone, ds740_396)
        cln.InitVars()
        Return cln
    End Function


End Class

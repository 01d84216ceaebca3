Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_080
	Inherits DataSetBase
	
	Private dt740_080 As _740_080DataTable
	
	Public Sub New()
        InitClass()
	End Sub
	
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim XmlSchema As String

        XmlSchema = info.GetValue("XmlSchema", GetType(String))
        If Not XmlSchema Is Nothing Then
            Dim ds As DataSet
            ds = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(XmlSchema)))
            If Not ds.Tables("740_080") Is Nothing Then
                Me.Tables.Add(New _740_080DataTable(ds.Tables("740_080")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)

    End Sub
	
	Friend Sub InitVars()

        dt740_080 = Me.Tables("740_080")
        If Not dt740_080 Is Nothing Then dt740_080.InitVars()

	End Sub
	
	Private Sub InitClass()
		
		Me.DataSetName = "ds740_080"
		Me.EnforceConstraints = True
		
		dt740_080 = New _740_080DataTable()
		Me.Tables.Add(dt740_080)
		
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
	End Function
	
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim itm As DataTable
        For Each itm In Me.Tables
            If Object.Equals(itm.GetType(), objtype) Then
                Return CType(itm, DataTableBase)
            End If
        Next itm
        Return Nothing
    End Function
		
	Public ReadOnly Property _740_080() As _740_080DataTable
		Get
			Return dt740_080
		End Get
	End Property
	
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_080
		cln = CType(MyBase.Clone, ds740_080)
		cln.InitVars()
		Return cln
	End Function
	
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_080DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM76c1 As DataColumn
        Private dcM76c2 As DataColumn
        Private dcM76c3 As DataColumn
        Private dcM76c4 As DataColumn
        Private dcM76c5 As DataColumn
        Private dcM76c6 As DataColumn
        Private dcRataI As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcVersRataI As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_080")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Metodo per il cast di DataTable in sottoclassi descritte da Nothing
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcKeyCodFis = Me.Columns("KeyCodFis")
            Me.dcCalc_M = Me.Columns("Calc_M")
            Me.dcM76c1 = Me.Columns("M76c1")
            Me.dcM76c2 = Me.Columns("M76c2")
            Me.dcM76c3 = Me.Columns("M76c3")
            Me.dcM76c4 = Me.Columns("M76c4")
            Me.dcM76c5 = Me.Columns("M76c5")
            Me.dcM76c6 = Me.Columns("M76c6")
            Me.dcRataI = Me.Columns("RataI")
            Me.dcRataII = Me.Columns("RataII")
            Me.dcRataIIInt = Me.Columns("RataIIInt")
            Me.dcRataIITot = Me.Columns("RataIITot")
            Me.dcRataIII = Me.Columns("RataIII")
            Me.dcRataIIIInt = Me.Columns("RataIIIInt")
            Me.dcRataIIITot = Me.Columns("RataIIITot")
            Me.dcVersRataI = Me.Columns("VersRataI")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.Columns.Add(dcKeyCodFis)

            Me.dcCalc_M = New DataColumn("Calc_M", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_M)

            Me.dcM76c1 = New DataColumn("M76c1", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM76c1)

            Me.dcM76c2 = New DataColumn("M76c2", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM76c2)

            Me.dcM76c3 = New DataColumn("M76c3", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM76c3)

            Me.dcM76c4 = New DataColumn("M76c4", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM76c4)

            Me.dcM76c5 = New DataColumn("M76c5", GetType(String), Nothing, MappingType.Element)
            Me.dcM76c5.MaxLength = 1
            Me.Columns.Add(dcM76c5)

            Me.dcM76c6 = New DataColumn("M76c6", GetType(String), Nothing, MappingType.Element)
            Me.dcM76c6.MaxLength = 1
            Me.Columns.Add(dcM76c6)

            Me.dcRataI = New DataColumn("RataI", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataI)

            Me.dcRataII = New DataColumn("RataII", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataII)

            Me.dcRataIIInt = New DataColumn("RataIIInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataIIInt)

            Me.dcRataIITot = New DataColumn("RataIITot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataIITot)

            Me.dcRataIII = New DataColumn("RataIII", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataIII)

            Me.dcRataIIIInt = New DataColumn("RataIIIInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataIIIInt)

            Me.dcRataIIITot = New DataColumn("RataIIITot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcRataIIITot)

            Me.dcVersRataI = New DataColumn("VersRataI", GetType(String), Nothing, MappingType.Element)
            Me.dcVersRataI.MaxLength = 1
            Me.Columns.Add(dcVersRataI)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            Dim uqc As Constraint
            uqc = New UniqueConstraint("Uqc740_080", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True)
            Me.Constraints.Add(uqc)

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

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M76c1Column() As DataColumn
            Get
                Return dcM76c1
            End Get
        End Property

        Public ReadOnly Property M76c2Column() As DataColumn
            Get
                Return dcM76c2
            End Get
        End Property

        Public ReadOnly Property M76c3Column() As DataColumn
            Get
                Return dcM76c3
            End Get
        End Property

        Public ReadOnly Property M76c4Column() As DataColumn
            Get
                Return dcM76c4
            End Get
        End Property

        Public ReadOnly Property M76c5Column() As DataColumn
            Get
                Return dcM76c5
            End Get
        End Property

        Public ReadOnly Property M76c6Column() As DataColumn
            Get
                Return dcM76c6
            End Get
        End Property

        Public ReadOnly Property RataIColumn() As DataColumn
            Get
                Return dcRataI
            End Get
        End Property

        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return dcRataII
            End Get
        End Property

        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return dcRataIIInt
            End Get
        End Property

        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return dcRataIITot
            End Get
        End Property

        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return dcRataIII
            End Get
        End Property

        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return dcRataIIIInt
            End Get
        End Property

        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return dcRataIIITot
            End Get
        End Property

        Public ReadOnly Property VersRataIColumn() As DataColumn
            Get
                Return dcVersRataI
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_080Row
            Get
                Return CType(Rows(index), _740_080Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_080DataTable
            cln = CType(MyBase.Clone, _740_080DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_080Row() As _740_080Row
            Return CType(Me.NewRow(), _740_080Row)
        End Function

        Public Sub Remove_740_080Row(ByVal row As _740_080Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_080Row(ByVal row As _740_080Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_080Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_080Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_080Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_080Row)
        End Function
    End Class
	
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_080Row
        Inherits DataRowBase

        Private dt740_080 As _740_080DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_080 = CType(Me.Table, _740_080DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.FLAGColumn), Me.dt740_080.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.FLAGColumn), Value, Me.dt740_080.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.DatVarColumn), Me.dt740_080.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.DatVarColumn), Value, Me.dt740_080.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.OraVarColumn), Me.dt740_080.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.OraVarColumn), Value, Me.dt740_080.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.FlagEditColumn), Me.dt740_080.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.FlagEditColumn), Value, Me.dt740_080.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.ChiavePadreDicColumn), Me.dt740_080.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.ChiavePadreDicColumn), Value, Me.dt740_080.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.ChiavePadreCustomColumn), Me.dt740_080.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.ChiavePadreCustomColumn), Value, Me.dt740_080.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.ChiaveCustomColumn), Me.dt740_080.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.ChiaveCustomColumn), Value, Me.dt740_080.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.KeyCodFisColumn), Me.dt740_080.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.KeyCodFisColumn), Value, Me.dt740_080.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_080.Calc_MColumn), Me.dt740_080.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                If "0|1".Contains(Value.ToString) = False Then

                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_080", Value.ToString))

                Else

                    Me.SetField(Me.Item(Me.dt740_080.Calc_MColumn), Value, Me.dt740_080.Calc_MColumn.ColumnName)

                End If

            End Set
        End Property

        Public Property M76c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c1Column), Me.dt740_080.M76c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_080.M76c1Column), Value, Me.dt740_080.M76c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c1Column), Me.dt740_080.M76c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M76c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c2Column), Me.dt740_080.M76c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_080.M76c2Column), Value, Me.dt740_080.M76c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c2Column), Me.dt740_080.M76c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M76c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c3Column), Me.dt740_080.M76c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_080.M76c3Column), Value, Me.dt740_080.M76c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c3Column), Me.dt740_080.M76c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M76c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c4Column), Me.dt740_080.M76c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_080.M76c4Column), Value, Me.dt740_080.M76c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M76c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_080.M76c4Column), Me.dt740_080.M76c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M76c5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.M76c5Column), Me.dt740_080.M76c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.M76c5Column), Value, Me.dt740_080.M76c5Column.ColumnName)
            End Set
        End Property

        Public Property M76c6() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.M76c6Column), Me.dt740_080.M76c6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.M76c6Column), Value, Me.dt740_080.M76c6Column.ColumnName)
            End Set
        End Property

        Public Property RataI() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIColumn), Me.dt740_080.RataIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIColumn), Value, Me.dt740_080.RataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIColumn), Me.dt740_080.RataIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataII() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIColumn), Me.dt740_080.RataIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIIColumn), Value, Me.dt740_080.RataIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIColumn), Me.dt740_080.RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIntColumn), Me.dt740_080.RataIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIIIntColumn), Value, Me.dt740_080.RataIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIntColumn), Me.dt740_080.RataIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIITot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIITotColumn), Me.dt740_080.RataIITotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIITotColumn), Value, Me.dt740_080.RataIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIITotColumn), Me.dt740_080.RataIITotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIII() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIColumn), Me.dt740_080.RataIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIIIColumn), Value, Me.dt740_080.RataIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIColumn), Me.dt740_080.RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIIInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIIntColumn), Me.dt740_080.RataIIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIIIIntColumn), Value, Me.dt740_080.RataIIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIIIntColumn), Me.dt740_080.RataIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIITot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIITotColumn), Me.dt740_080.RataIIITotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_080.RataIIITotColumn), Value, Me.dt740_080.RataIIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_080.RataIIITotColumn), Me.dt740_080.RataIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VersRataI() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.VersRataIColumn), Me.dt740_080.VersRataIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.VersRataIColumn), Value, Me.dt740_080.VersRataIColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_080.Sys_NumArcColumn), Me.dt740_080.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_080.Sys_NumArcColumn), Value, Me.dt740_080.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_080.Sys_IdentityColumn), Me.dt740_080.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(Me.dt740_080.Sys_IdentityColumn), Value, Me.dt740_080.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_080.Sys_NumDicColumn), Me.dt740_080.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(Me.dt740_080.Sys_NumDicColumn), Value, Me.dt740_080.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
	
End Class

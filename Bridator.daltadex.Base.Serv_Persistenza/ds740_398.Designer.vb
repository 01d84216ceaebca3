Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_398
    Inherits Framework.Base.Serv_DefBase.DataSetBase

	Private dt740_398 As _740_398DataTable

	Public Sub New()
          MyBase.New()
        InitClass()
    End Sub

		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
          MyBase.New()
          Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
          If (strSchema IsNot Nothing) Then
               Dim ds As DataSet = New DataSet()
               ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
				If (Not (ds.Tables("740_398")) Is Nothing) Then
					Tables.Add(New _740_398DataTable(ds.Tables("740_398")))
				End If
               Me.DataSetName = ds.DataSetName
               Me.EnforceConstraints = ds.EnforceConstraints
               Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
               Me.InitVars()
          Else
               InitClass()
          End If
          MyBase.GetSerializationData(info, context)
     End Sub

	 Friend Sub InitVars()
			dt740_398 = CType(Tables("740_398"), _740_398DataTable)
			If (Not (dt740_398) Is Nothing) Then
				dt740_398.InitVars()
			End If
     End Sub

     Private Sub InitClass()
          Me.DataSetName = "ds740_398"
          Me.EnforceConstraints = True
			dt740_398 = New _740_398DataTable()
			Tables.Add(dt740_398)
     End Sub

     Protected Overrides Function ShouldSerializeTables() As Boolean
          Return False
     End Function

     Protected Overrides Function ShouldSerializeRelations() As Boolean
          Return False
     End Function

     Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
          Dim dt As DataTable
          For Each dt In Me.Tables
               If (dt.GetType Is objtype) Then Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
          Next
          Return Nothing
     End Function

	Public ReadOnly Property _740_398() As _740_398DataTable
		Get
			Return dt740_398
		End Get
	End Property

	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_398 = CType(MyBase.Clone, ds740_398)
		cln.InitVars()
		Return cln
	End Function

	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_398DataTable
		Inherits Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiavePadreMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcRipContab As DataColumn
		Private dcTotaleErog As DataColumn
		Private dcErogLibLettA As DataColumn
		Private dcErogLibLettB As DataColumn
		Private dcErogLibLettD As DataColumn
		Private dcErogLibLettG As DataColumn
		Private dcErogLibLettH As DataColumn
		Private dcErogLibLettO As DataColumn
		Private dcErogLibLettDed As DataColumn
		Private dcErogLibLettO_ter As DataColumn
		Private dcErogLib17bis As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		Friend Sub New()
				MyBase.New("740_398")
			InitClass()
			NomeDatabase = "TELROTRO-2025"
			YearForDbUnico = "2025"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "daltadex"
		End Sub

		Friend Sub New(ByVal table As DataTable)
				MyBase.New(table.TableName)
			NomeDatabase = "TELROTRO-2025"
			YearForDbUnico = "2025"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "daltadex"
		End Sub

		Friend Sub InitVars()

			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcRipContab = MyBase.Columns("RipContab")
			dcTotaleErog = MyBase.Columns("TotaleErog")
			dcErogLibLettA = MyBase.Columns("ErogLibLettA")
			dcErogLibLettB = MyBase.Columns("ErogLibLettB")
			dcErogLibLettD = MyBase.Columns("ErogLibLettD")
			dcErogLibLettG = MyBase.Columns("ErogLibLettG")
			dcErogLibLettH = MyBase.Columns("ErogLibLettH")
			dcErogLibLettO = MyBase.Columns("ErogLibLettO")
			dcErogLibLettDed = MyBase.Columns("ErogLibLettDed")
			dcErogLibLettO_ter = MyBase.Columns("ErogLibLettO_ter")
			dcErogLib17bis = MyBase.Columns("ErogLib17bis")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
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
			dcChiavePadreDic.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreMov.MaxLength = 4
			dcChiavePadreMov.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiavePadreMov)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiaveCustom)

			dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcRipContab.MaxLength = 1
			MyBase.Columns.Add(dcRipContab)

			dcTotaleErog = New DataColumn("TotaleErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTotaleErog)

			dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettA)

			dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettB)

			dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettD)

			dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettG)

			dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettH)

			dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettO)

			dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettDed)

			dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLibLettO_ter)

			dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcErogLib17bis)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = false
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(dcSys_NumDic)

		Dim pk(5) As DataColumn
		pk(0) = dcChiavePadreDic
		pk(1) = dcChiavePadreCustom
		pk(2) = dcChiavePadreMov
		pk(3) = dcChiaveCustom
		pk(4) = dcSys_NumArc
		pk(5) = dcSys_Identity
		Dim IcUqc740_398 As New UniqueConstraint("Uqc740_398", pk, True)
			MyBase.Constraints.Add(IcUqc740_398)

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

		Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
			Get
				Return dcChiavePadreMov
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property RipContabColumn() As DataColumn
			Get
				Return dcRipContab
			End Get
		End Property

		Public ReadOnly Property TotaleErogColumn() As DataColumn
			Get
				Return dcTotaleErog
			End Get
		End Property

		Public ReadOnly Property ErogLibLettAColumn() As DataColumn
			Get
				Return dcErogLibLettA
			End Get
		End Property

		Public ReadOnly Property ErogLibLettBColumn() As DataColumn
			Get
				Return dcErogLibLettB
			End Get
		End Property

		Public ReadOnly Property ErogLibLettDColumn() As DataColumn
			Get
				Return dcErogLibLettD
			End Get
		End Property

		Public ReadOnly Property ErogLibLettGColumn() As DataColumn
			Get
				Return dcErogLibLettG
			End Get
		End Property

		Public ReadOnly Property ErogLibLettHColumn() As DataColumn
			Get
				Return dcErogLibLettH
			End Get
		End Property

		Public ReadOnly Property ErogLibLettOColumn() As DataColumn
			Get
				Return dcErogLibLettO
			End Get
		End Property

		Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
			Get
				Return dcErogLibLettDed
			End Get
		End Property

		Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
			Get
				Return dcErogLibLettO_ter
			End Get
		End Property

		Public ReadOnly Property ErogLib17bisColumn() As DataColumn
			Get
				Return dcErogLib17bis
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
				Return MyBase.Rows.Count
			End Get
		End Property

		Default Public ReadOnly Property Item(ByVal index As Integer) As _740_398Row
			Get
				Return CType(Me.Rows(index), _740_398Row)
			End Get
		End Property

		Public Overrides Function Clone() As DataTable
			Dim cln As  _740_398DataTable = CType(MyBase.Clone, _740_398DataTable)
			cln.InitVars()
			Return cln
		End Function

		Public Function New_740_398Row() As _740_398Row
			Return CType(Me.NewRow, _740_398Row)
		End Function

		Public Sub Remove_740_398Row(ByVal row As _740_398Row)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_740_398Row(ByVal row As _740_398Row)
			Me.Rows.Add(row)
		End Sub

		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_398Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_398Row)
		End Function

		Public Function FindByKey(ChiavePadreDic As String,ChiavePadreCustom As String,ChiavePadreMov As String,ChiaveCustom As String,Sys_NumArc As String,Sys_Identity As Integer) As _740_398Row
			Return CType(MyBase.Rows.Find(New Object(){ChiavePadreDic,ChiavePadreCustom,ChiavePadreMov,ChiaveCustom,Sys_NumArc,Sys_Identity}), _740_398Row)
		End Function

	End Class

	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_398Row
		Inherits Framework.Base.Serv_DefBase.DataRowBase

		Private dt740_398 As _740_398DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt740_398 = CType(Me.Table, _740_398DataTable)
		End Sub

		Public Property FLAG() As String
			Get
					Return GetFieldString(Me(dt740_398.FLAGColumn), dt740_398.FLAGColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.FLAGColumn), value, dt740_398.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
					Return GetFieldString(Me(dt740_398.DatVarColumn), dt740_398.DatVarColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.DatVarColumn), value, dt740_398.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
					Return GetFieldString(Me(dt740_398.OraVarColumn), dt740_398.OraVarColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.OraVarColumn), value, dt740_398.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
					Return GetFieldString(Me(dt740_398.FlagEditColumn), dt740_398.FlagEditColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.FlagEditColumn), value, dt740_398.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
					Return GetFieldString(Me(dt740_398.ChiavePadreDicColumn), dt740_398.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.ChiavePadreDicColumn), value, dt740_398.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
					Return GetFieldString(Me(dt740_398.ChiavePadreCustomColumn), dt740_398.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.ChiavePadreCustomColumn), value, dt740_398.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreMov() As String
			Get
					Return GetFieldString(Me(dt740_398.ChiavePadreMovColumn), dt740_398.ChiavePadreMovColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.ChiavePadreMovColumn), value, dt740_398.ChiavePadreMovColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
					Return GetFieldString(Me(dt740_398.ChiaveCustomColumn), dt740_398.ChiaveCustomColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.ChiaveCustomColumn), value, dt740_398.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property RipContab() As String
			Get
					Return GetFieldString(Me(dt740_398.RipContabColumn), dt740_398.RipContabColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.RipContabColumn), value, dt740_398.RipContabColumn.ColumnName)
			End Set
		End Property

		Public Property TotaleErog() As Decimal
			Get
					Return GetFieldDec(Me(dt740_398.TotaleErogColumn), dt740_398.TotaleErogColumn.ColumnName, False)
			End Get
			Set
					SetField(Me(dt740_398.TotaleErogColumn), value, dt740_398.TotaleErogColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotaleErog(bolNegative As Boolean) As Decimal
			Get
					Return GetFieldDec(Me(dt740_398.TotaleErogColumn), dt740_398.TotaleErogColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ErogLibLettA() As Decimal
			Get
					Return GetFieldDec(Me(dt740_398.ErogLibLettAColumn), dt740_398.ErogLibLettAColumn.ColumnName, False)
			End Get
			Set
					SetField(Me(dt740_398.ErogLibLettAColumn), value, dt740_398.ErogLibLettAColumn.ColumnName)
			End Set
		End Property

            Public ReadOnly Property ErogLibLettA(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettAColumn), dt740_398.ErogLibLettAColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettB() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettBColumn), dt740_398.ErogLibLettBColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettBColumn), value, dt740_398.ErogLibLettBColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettB(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettBColumn), dt740_398.ErogLibLettBColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettD() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettDColumn), dt740_398.ErogLibLettDColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettDColumn), value, dt740_398.ErogLibLettDColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettD(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettDColumn), dt740_398.ErogLibLettDColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettG() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettGColumn), dt740_398.ErogLibLettGColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettGColumn), value, dt740_398.ErogLibLettGColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettG(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettGColumn), dt740_398.ErogLibLettGColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettH() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettHColumn), dt740_398.ErogLibLettHColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettHColumn), value, dt740_398.ErogLibLettHColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettH(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettHColumn), dt740_398.ErogLibLettHColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettO() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettOColumn), dt740_398.ErogLibLettOColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettOColumn), value, dt740_398.ErogLibLettOColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettO(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettOColumn), dt740_398.ErogLibLettOColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettDed() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettDedColumn), dt740_398.ErogLibLettDedColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettDedColumn), value, dt740_398.ErogLibLettDedColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettDed(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettDedColumn), dt740_398.ErogLibLettDedColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLibLettO_ter() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettO_terColumn), dt740_398.ErogLibLettO_terColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLibLettO_terColumn), value, dt740_398.ErogLibLettO_terColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLibLettO_ter(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLibLettO_terColumn), dt740_398.ErogLibLettO_terColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property ErogLib17bis() As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLib17bisColumn), dt740_398.ErogLib17bisColumn.ColumnName, False)
                End Get
                Set
                    SetField(Me(dt740_398.ErogLib17bisColumn), value, dt740_398.ErogLib17bisColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property ErogLib17bis(bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt740_398.ErogLib17bisColumn), dt740_398.ErogLib17bisColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Sys_NumArc() As String
			Get
					Return GetFieldString(Me(dt740_398.Sys_NumArcColumn), dt740_398.Sys_NumArcColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.Sys_NumArcColumn), value, dt740_398.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As Integer
			Get
					Return GetFieldInt(Me(dt740_398.Sys_IdentityColumn), dt740_398.Sys_IdentityColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.Sys_IdentityColumn), value, dt740_398.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
					Return GetFieldInt(Me(dt740_398.Sys_NumDicColumn), dt740_398.Sys_NumDicColumn.ColumnName)
			End Get
			Set
					SetField(Me(dt740_398.Sys_NumDicColumn), value, dt740_398.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class

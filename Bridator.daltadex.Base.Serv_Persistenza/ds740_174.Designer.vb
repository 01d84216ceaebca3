Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_174
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt740_174 As _740_174DataTable
	
	Public Sub New()
		MyBase.New
		
		Me.InitClass
	End Sub
	
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New
		
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
		
		If (Not (strSchema) Is Nothing) Then
			Dim ds As DataSet = New DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			
			If (Not (ds.Tables("740_174")) Is Nothing) Then
				Me.Tables.Add(New _740_174DataTable(ds.Tables("740_174")))
			End If
			
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			
			Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.InitClass
		End If
		
		Me.GetSerializationData(info, context)
	End Sub
	
	Friend Sub InitVars()
		Me.dt740_174 = CType(Me.Tables("740_174"),_740_174DataTable)
		
		If (Not (Me.dt740_174) Is Nothing) Then
			Me.dt740_174.InitVars
		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds740_174"
		Me.EnforceConstraints = true
		
		Me.dt740_174 = New _740_174DataTable
		Me.Tables.Add(Me.dt740_174)
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim Table As DataTable
		For Each Table In Me.Tables
			If Object.Equals(Table.GetType(), objtype) Then
				Return CType(Table, DataTableBase)
			End If
		Next Table
		Return Nothing
	End Function
	
	Public ReadOnly Property _740_174() As _740_174DataTable
		Get
			Return Me.dt740_174
		End Get
	End Property
	
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds740_174 = CType(MyBase.Clone,ds740_174)
		cln.InitVars
		Return cln
	End Function
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_174DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcFlagEdit As System.Data.DataColumn
		Private dcChiavePadreDic As System.Data.DataColumn
		Private dcChiavePadreCustom As System.Data.DataColumn
		Private dcChiaveCustom As System.Data.DataColumn
		Private dcCalc_M As System.Data.DataColumn
		Private dcM91c1 As System.Data.DataColumn
		Private dcM91c2 As System.Data.DataColumn
		Private dcM91c3_AAComm As System.Data.DataColumn
		Private dcM91c3_MMComm As System.Data.DataColumn
		Private dcM91c4 As System.Data.DataColumn
		Private dcM91c5 As System.Data.DataColumn
		Private dcFlag_TfrNoRiv As System.Data.DataColumn
		Private dcTfrNoRiv As System.Data.DataColumn
		Private dcM91c6 As System.Data.DataColumn
		Private dcM91c7 As System.Data.DataColumn
		Private dcM91c8 As System.Data.DataColumn
		Private dcM91c9 As System.Data.DataColumn
		Private dcM91c10_AA As System.Data.DataColumn
		Private dcM91c10_MM As System.Data.DataColumn
		Private dcM91c11_AAParz As System.Data.DataColumn
		Private dcM91c11_MMParz As System.Data.DataColumn
		Private dcM91c12 As System.Data.DataColumn
		Private dcM91c13 As System.Data.DataColumn
		Private dcM91c14 As System.Data.DataColumn
		Private dcM91c15 As System.Data.DataColumn
		Private dcCalc_M91c16 As System.Data.DataColumn
		Private dcM91c16 As System.Data.DataColumn
		Private dcM91c17 As System.Data.DataColumn
		Private dcM91c18 As System.Data.DataColumn
		Private dcCalc_M91c19 As System.Data.DataColumn
		Private dcM91c19 As System.Data.DataColumn
		Private dcM91c20 As System.Data.DataColumn
		Private dcM91c21 As System.Data.DataColumn
		Private dcM91c22 As System.Data.DataColumn
		Private dcM91c23 As System.Data.DataColumn
		Private dcM91c24 As System.Data.DataColumn
		Private dcM91c25 As System.Data.DataColumn
		Private dcM91c26 As System.Data.DataColumn
		Private dcM91c27_AA As System.Data.DataColumn
		Private dcM91c27_MM As System.Data.DataColumn
		Private dcM91c28_AAParz As System.Data.DataColumn
		Private dcM91c28_MMParz As System.Data.DataColumn
		Private dcM91c29 As System.Data.DataColumn
		Private dcM91c30 As System.Data.DataColumn
		Private dcM91c31 As System.Data.DataColumn
		Private dcM91c32 As System.Data.DataColumn
		Private dcM91c33 As System.Data.DataColumn
		Private dcM91c34 As System.Data.DataColumn
		Private dcCalc_M91c35 As System.Data.DataColumn
		Private dcM91c35 As System.Data.DataColumn
		Private dcCalc_M91c36 As System.Data.DataColumn
		Private dcM91c36 As System.Data.DataColumn
		Private dcM91c37 As System.Data.DataColumn
		Private dcM91c38 As System.Data.DataColumn
		Private dcM91c39 As System.Data.DataColumn
		Private dcM91c40 As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		Private dcSys_NumDic As System.Data.DataColumn
		
		Friend Sub New()
			MyBase.New("740_174")
			Me.InitClass
			Me.NomeDatabase = "TELROTRO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "TELROTRO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		
		Friend Sub InitVars()
			Me.dcFLAG = Me.Columns("FLAG")
			Me.dcDatVar = Me.Columns("DatVar")
			Me.dcOraVar = Me.Columns("OraVar")
			Me.dcFlagEdit = Me.Columns("FlagEdit")
			Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
			Me.dcCalc_M = Me.Columns("Calc_M")
			Me.dcM91c1 = Me.Columns("M91c1")
			Me.dcM91c2 = Me.Columns("M91c2")
			Me.dcM91c3_AAComm = Me.Columns("M91c3_AAComm")
			Me.dcM91c3_MMComm = Me.Columns("M91c3_MMComm")
			Me.dcM91c4 = Me.Columns("M91c4")
			Me.dcM91c5 = Me.Columns("M91c5")
			Me.dcFlag_TfrNoRiv = Me.Columns("Flag_TfrNoRiv")
			Me.dcTfrNoRiv = Me.Columns("TfrNoRiv")
			Me.dcM91c6 = Me.Columns("M91c6")
			Me.dcM91c7 = Me.Columns("M91c7")
			Me.dcM91c8 = Me.Columns("M91c8")
			Me.dcM91c9 = Me.Columns("M91c9")
			Me.dcM91c10_AA = Me.Columns("M91c10_AA")
			Me.dcM91c10_MM = Me.Columns("M91c10_MM")
			Me.dcM91c11_AAParz = Me.Columns("M91c11_AAParz")
			Me.dcM91c11_MMParz = Me.Columns("M91c11_MMParz")
			Me.dcM91c12 = Me.Columns("M91c12")
			Me.dcM91c13 = Me.Columns("M91c13")
			Me.dcM91c14 = Me.Columns("M91c14")
			Me.dcM91c15 = Me.Columns("M91c15")
			Me.dcCalc_M91c16 = Me.Columns("Calc_M91c16")
			Me.dcM91c16 = Me.Columns("M91c16")
			Me.dcM91c17 = Me.Columns("M91c17")
			Me.dcM91c18 = Me.Columns("M91c18")
			Me.dcCalc_M91c19 = Me.Columns("Calc_M91c19")
			Me.dcM91c19 = Me.Columns("M91c19")
			Me.dcM91c20 = Me.Columns("M91c20")
			Me.dcM91c21 = Me.Columns("M91c21")
			Me.dcM91c22 = Me.Columns("M91c22")
			Me.dcM91c23 = Me.Columns("M91c23")
			Me.dcM91c24 = Me.Columns("M91c24")
			Me.dcM91c25 = Me.Columns("M91c25")
			Me.dcM91c26 = Me.Columns("M91c26")
			Me.dcM91c27_AA = Me.Columns("M91c27_AA")
			Me.dcM91c27_MM = Me.Columns("M91c27_MM")
			Me.dcM91c28_AAParz = Me.Columns("M91c28_AAParz")
			Me.dcM91c28_MMParz = Me.Columns("M91c28_MMParz")
			Me.dcM91c29 = Me.Columns("M91c29")
			Me.dcM91c30 = Me.Columns("M91c30")
			Me.dcM91c31 = Me.Columns("M91c31")
			Me.dcM91c32 = Me.Columns("M91c32")
			Me.dcM91c33 = Me.Columns("M91c33")
			Me.dcM91c34 = Me.Columns("M91c34")
			Me.dcCalc_M91c35 = Me.Columns("Calc_M91c35")
			Me.dcM91c35 = Me.Columns("M91c35")
			Me.dcCalc_M91c36 = Me.Columns("Calc_M91c36")
			Me.dcM91c36 = Me.Columns("M91c36")
			Me.dcM91c37 = Me.Columns("M91c37")
			Me.dcM91c38 = Me.Columns("M91c38")
			Me.dcM91c39 = Me.Columns("M91c39")
			Me.dcM91c40 = Me.Columns("M91c40")
			Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
			Me.dcSys_Identity = Me.Columns("Sys_Identity")
			Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub
		
		Private Sub InitClass()
			Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			Me.Columns.Add(Me.dcFLAG)
			
			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Me.Columns.Add(Me.dcDatVar)
			
			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Me.Columns.Add(Me.dcOraVar)
			
			Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Me.Columns.Add(Me.dcFlagEdit)
			
			Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
			Me.Columns.Add(Me.dcChiavePadreDic)
			
			Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
			Me.Columns.Add(Me.dcChiavePadreCustom)
			
			Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
			Me.Columns.Add(Me.dcChiaveCustom)
			
			Me.dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalc_M)
			
			Me.dcM91c1 = New System.Data.DataColumn("M91c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c1.MaxLength = 8
			Me.Columns.Add(Me.dcM91c1)
			
			Me.dcM91c2 = New System.Data.DataColumn("M91c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c2.MaxLength = 8
			Me.Columns.Add(Me.dcM91c2)
			
			Me.dcM91c3_AAComm = New System.Data.DataColumn("M91c3_AAComm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c3_AAComm)
			
			Me.dcM91c3_MMComm = New System.Data.DataColumn("M91c3_MMComm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c3_MMComm)
			
			Me.dcM91c4 = New System.Data.DataColumn("M91c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c4)
			
			Me.dcM91c5 = New System.Data.DataColumn("M91c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c5.MaxLength = 16
			Me.Columns.Add(Me.dcM91c5)
			
			Me.dcFlag_TfrNoRiv = New System.Data.DataColumn("Flag_TfrNoRiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcFlag_TfrNoRiv)
			
			Me.dcTfrNoRiv = New System.Data.DataColumn("TfrNoRiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcTfrNoRiv)
			
			Me.dcM91c6 = New System.Data.DataColumn("M91c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c6)
			
			Me.dcM91c7 = New System.Data.DataColumn("M91c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c7)
			
			Me.dcM91c8 = New System.Data.DataColumn("M91c8", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c8.MaxLength = 1
			Me.Columns.Add(Me.dcM91c8)
			
			Me.dcM91c9 = New System.Data.DataColumn("M91c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c9)
			
			Me.dcM91c10_AA = New System.Data.DataColumn("M91c10_AA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c10_AA)
			
			Me.dcM91c10_MM = New System.Data.DataColumn("M91c10_MM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c10_MM)
			
			Me.dcM91c11_AAParz = New System.Data.DataColumn("M91c11_AAParz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c11_AAParz)
			
			Me.dcM91c11_MMParz = New System.Data.DataColumn("M91c11_MMParz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c11_MMParz)
			
			Me.dcM91c12 = New System.Data.DataColumn("M91c12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c12)
			
			Me.dcM91c13 = New System.Data.DataColumn("M91c13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c13)
			
			Me.dcM91c14 = New System.Data.DataColumn("M91c14", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c14.MaxLength = 1
			Me.Columns.Add(Me.dcM91c14)
			
			Me.dcM91c15 = New System.Data.DataColumn("M91c15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c15)
			
			Me.dcCalc_M91c16 = New System.Data.DataColumn("Calc_M91c16", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalc_M91c16)
			
			Me.dcM91c16 = New System.Data.DataColumn("M91c16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c16)
			
			Me.dcM91c17 = New System.Data.DataColumn("M91c17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c17)
			
			Me.dcM91c18 = New System.Data.DataColumn("M91c18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c18)
			
			Me.dcCalc_M91c19 = New System.Data.DataColumn("Calc_M91c19", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalc_M91c19)
			
			Me.dcM91c19 = New System.Data.DataColumn("M91c19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c19)
			
			Me.dcM91c20 = New System.Data.DataColumn("M91c20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c20)
			
			Me.dcM91c21 = New System.Data.DataColumn("M91c21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c21)
			
			Me.dcM91c22 = New System.Data.DataColumn("M91c22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c22)
			
			Me.dcM91c23 = New System.Data.DataColumn("M91c23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c23)
			
			Me.dcM91c24 = New System.Data.DataColumn("M91c24", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c24.MaxLength = 1
			Me.Columns.Add(Me.dcM91c24)
			
			Me.dcM91c25 = New System.Data.DataColumn("M91c25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c25)
			
			Me.dcM91c26 = New System.Data.DataColumn("M91c26", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c26.MaxLength = 1
			Me.Columns.Add(Me.dcM91c26)
			
			Me.dcM91c27_AA = New System.Data.DataColumn("M91c27_AA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c27_AA)
			
			Me.dcM91c27_MM = New System.Data.DataColumn("M91c27_MM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c27_MM)
			
			Me.dcM91c28_AAParz = New System.Data.DataColumn("M91c28_AAParz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c28_AAParz)
			
			Me.dcM91c28_MMParz = New System.Data.DataColumn("M91c28_MMParz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c28_MMParz)
			
			Me.dcM91c29 = New System.Data.DataColumn("M91c29", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c29)
			
			Me.dcM91c30 = New System.Data.DataColumn("M91c30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c30)
			
			Me.dcM91c31 = New System.Data.DataColumn("M91c31", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM91c31.MaxLength = 1
			Me.Columns.Add(Me.dcM91c31)
			
			Me.dcM91c32 = New System.Data.DataColumn("M91c32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c32)
			
			Me.dcM91c33 = New System.Data.DataColumn("M91c33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c33)
			
			Me.dcM91c34 = New System.Data.DataColumn("M91c34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c34)
			
			Me.dcCalc_M91c35 = New System.Data.DataColumn("Calc_M91c35", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalc_M91c35)
			
			Me.dcM91c35 = New System.Data.DataColumn("M91c35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c35)
			
			Me.dcCalc_M91c36 = New System.Data.DataColumn("Calc_M91c36", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalc_M91c36)
			
			Me.dcM91c36 = New System.Data.DataColumn("M91c36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c36)
			
			Me.dcM91c37 = New System.Data.DataColumn("M91c37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c37)
			
			Me.dcM91c38 = New System.Data.DataColumn("M91c38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c38)
			
			Me.dcM91c39 = New System.Data.DataColumn("M91c39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c39)
			
			Me.dcM91c40 = New System.Data.DataColumn("M91c40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcM91c40)
			
			Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(Me.dcSys_NumArc)
			
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = false
			Me.dcSys_Identity.AutoIncrement = true
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(Me.dcSys_Identity)
			
			Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = false
			Me.Columns.Add(Me.dcSys_NumDic)
			
			Dim uk(4) As System.Data.DataColumn
			uk(0) = Me.dcChiavePadreDic
			uk(1) = Me.dcChiavePadreCustom
			uk(2) = Me.dcChiaveCustom
			uk(3) = Me.dcSys_NumArc
			uk(4) = Me.dcSys_Identity
			
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_174", uk, true))
		End Sub
		
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property
		
		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		
		Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property
		
		Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadreDic
			End Get
		End Property
		
		Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadreCustom
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property Calc_MColumn() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M
			End Get
		End Property
		
		Public ReadOnly Property M91c1Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c1
			End Get
		End Property
		
		Public ReadOnly Property M91c2Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c2
			End Get
		End Property
		
		Public ReadOnly Property M91c3_AACommColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c3_AAComm
			End Get
		End Property
		
		Public ReadOnly Property M91c3_MMCommColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c3_MMComm
			End Get
		End Property
		
		Public ReadOnly Property M91c4Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c4
			End Get
		End Property
		
		Public ReadOnly Property M91c5Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c5
			End Get
		End Property
		
		Public ReadOnly Property Flag_TfrNoRivColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlag_TfrNoRiv
			End Get
		End Property
		
		Public ReadOnly Property TfrNoRivColumn() As System.Data.DataColumn
			Get
				Return Me.dcTfrNoRiv
			End Get
		End Property
		
		Public ReadOnly Property M91c6Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c6
			End Get
		End Property
		
		Public ReadOnly Property M91c7Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c7
			End Get
		End Property
		
		Public ReadOnly Property M91c8Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c8
			End Get
		End Property
		
		Public ReadOnly Property M91c9Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c9
			End Get
		End Property
		
		Public ReadOnly Property M91c10_AAColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c10_AA
			End Get
		End Property
		
		Public ReadOnly Property M91c10_MMColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c10_MM
			End Get
		End Property
		
		Public ReadOnly Property M91c11_AAParzColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c11_AAParz
			End Get
		End Property
		
		Public ReadOnly Property M91c11_MMParzColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c11_MMParz
			End Get
		End Property
		
		Public ReadOnly Property M91c12Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c12
			End Get
		End Property
		
		Public ReadOnly Property M91c13Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c13
			End Get
		End Property
		
		Public ReadOnly Property M91c14Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c14
			End Get
		End Property
		
		Public ReadOnly Property M91c15Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c15
			End Get
		End Property
		
		Public ReadOnly Property Calc_M91c16Column() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M91c16
			End Get
		End Property
		
		Public ReadOnly Property M91c16Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c16
			End Get
		End Property
		
		Public ReadOnly Property M91c17Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c17
			End Get
		End Property
		
		Public ReadOnly Property M91c18Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c18
			End Get
		End Property
		
		Public ReadOnly Property Calc_M91c19Column() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M91c19
			End Get
		End Property
		
		Public ReadOnly Property M91c19Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c19
			End Get
		End Property
		
		Public ReadOnly Property M91c20Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c20
			End Get
		End Property
		
		Public ReadOnly Property M91c21Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c21
			End Get
		End Property
		
		Public ReadOnly Property M91c22Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c22
			End Get
		End Property
		
		Public ReadOnly Property M91c23Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c23
			End Get
		End Property
		
		Public ReadOnly Property M91c24Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c24
			End Get
		End Property
		
		Public ReadOnly Property M91c25Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c25
			End Get
		End Property
		
		Public ReadOnly Property M91c26Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c26
			End Get
		End Property
		
		Public ReadOnly Property M91c27_AAColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c27_AA
			End Get
		End Property
		
		Public ReadOnly Property M91c27_MMColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c27_MM
			End Get
		End Property
		
		Public ReadOnly Property M91c28_AAParzColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c28_AAParz
			End Get
		End Property
		
		Public ReadOnly Property M91c28_MMParzColumn() As System.Data.DataColumn
			Get
				Return Me.dcM91c28_MMParz
			End Get
		End Property
		
		Public ReadOnly Property M91c29Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c29
			End Get
		End Property
		
		Public ReadOnly Property M91c30Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c30
			End Get
		End Property
		
		Public ReadOnly Property M91c31Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c31
			End Get
		End Property
		
		Public ReadOnly Property M91c32Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c32
			End Get
		End Property
		
		Public ReadOnly Property M91c33Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c33
			End Get
		End Property
		
		Public ReadOnly Property M91c34Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c34
			End Get
		End Property
		
		Public ReadOnly Property Calc_M91c35Column() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M91c35
			End Get
		End Property
		
		Public ReadOnly Property M91c35Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c35
			End Get
		End Property
		
		Public ReadOnly Property Calc_M91c36Column() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M91c36
			End Get
		End Property
		
		Public ReadOnly Property M91c36Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c36
			End Get
		End Property
		
		Public ReadOnly Property M91c37Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c37
			End Get
		End Property
		
		Public ReadOnly Property M91c38Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c38
			End Get
		End Property
		
		Public ReadOnly Property M91c39Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c39
			End Get
		End Property
		
		Public ReadOnly Property M91c40Column() As System.Data.DataColumn
			Get
				Return Me.dcM91c40
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property
		
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_174Row
			Get
				Return CType(Me.Rows(index),_740_174Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _740_174DataTable = CType(MyBase.Clone,_740_174DataTable)
			cln.InitVars
			Return cln
		End Function
		
		Public Function New_740_174Row() As _740_174Row
			Return CType(Me.NewRow,_740_174Row)
		End Function
		
		Public Sub Remove_740_174Row(ByVal row As _740_174Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_740_174Row(ByVal row As _740_174Row)
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _740_174Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_174Row)
		End Function
		
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_174Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_174Row)
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_174Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt740_174 As _740_174DataTable
		
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_174 = CType(Me.Table,_740_174DataTable)
		End Sub
		
		Public Property FLAG() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.FLAGColumn), Me.dt740_174.FLAGColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.FLAGColumn), value, Me.dt740_174.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.DatVarColumn), Me.dt740_174.DatVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.DatVarColumn), value, Me.dt740_174.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.OraVarColumn), Me.dt740_174.OraVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.OraVarColumn), value, Me.dt740_174.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.FlagEditColumn), Me.dt740_174.FlagEditColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.FlagEditColumn), value, Me.dt740_174.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.ChiavePadreDicColumn), Me.dt740_174.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.ChiavePadreDicColumn), value, Me.dt740_174.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.ChiavePadreCustomColumn), Me.dt740_174.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.ChiavePadreCustomColumn), value, Me.dt740_174.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.ChiaveCustomColumn), Me.dt740_174.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.ChiaveCustomColumn), value, Me.dt740_174.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property Calc_M() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Calc_MColumn), Me.dt740_174.Calc_MColumn.ColumnName)
			End Get
			Set
				Dim strValues As String = "0"
				
				strValues = (strValues + "|1")
				
				If Not strValues.Contains(value.ToString) Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.Calc_MColumn), value, Me.dt740_174.Calc_MColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property M91c1() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c1Column), Me.dt740_174.M91c1Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c1Column), value, Me.dt740_174.M91c1Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c2() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c2Column), Me.dt740_174.M91c2Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c2Column), value, Me.dt740_174.M91c2Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c3_AAComm() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c3_AACommColumn), Me.dt740_174.M91c3_AACommColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c3_AACommColumn), value, Me.dt740_174.M91c3_AACommColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c3_MMComm() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c3_MMCommColumn), Me.dt740_174.M91c3_MMCommColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c3_MMCommColumn), value, Me.dt740_174.M91c3_MMCommColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c4() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c4Column), Me.dt740_174.M91c4Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c4Column), value, Me.dt740_174.M91c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c4(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c4Column), Me.dt740_174.M91c4Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c5() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c5Column), Me.dt740_174.M91c5Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c5Column), value, Me.dt740_174.M91c5Column.ColumnName)
			End Set
		End Property
		
		Public Property Flag_TfrNoRiv() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Flag_TfrNoRivColumn), Me.dt740_174.Flag_TfrNoRivColumn.ColumnName)
			End Get
			Set
				Dim strValues As String = "0"
				
				strValues = (strValues + "|1")
				strValues = (strValues + "|2")
				
				If Not strValues.Contains(value.ToString) Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Flag_TfrNoRiv della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.Flag_TfrNoRivColumn), value, Me.dt740_174.Flag_TfrNoRivColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property TfrNoRiv() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.TfrNoRivColumn), Me.dt740_174.TfrNoRivColumn.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.TfrNoRivColumn), value, Me.dt740_174.TfrNoRivColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TfrNoRiv(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.TfrNoRivColumn), Me.dt740_174.TfrNoRivColumn.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c6() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c6Column), Me.dt740_174.M91c6Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c6Column), value, Me.dt740_174.M91c6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c6(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c6Column), Me.dt740_174.M91c6Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c7() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c7Column), Me.dt740_174.M91c7Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c7Column), value, Me.dt740_174.M91c7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c7(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c7Column), Me.dt740_174.M91c7Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c8() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c8Column), Me.dt740_174.M91c8Column.ColumnName)
			End Get
			Set
				Dim strValues As String = " "
				
				strValues = (strValues + "|A")
				strValues = (strValues + "|B")
				strValues = (strValues + "|C")
				
				If value <> "" AndAlso Array.IndexOf(strValues.Split("|"c), value) < 0 Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c8 della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.M91c8Column), value, Me.dt740_174.M91c8Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property M91c9() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c9Column), Me.dt740_174.M91c9Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c9Column), value, Me.dt740_174.M91c9Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c9(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c9Column), Me.dt740_174.M91c9Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c10_AA() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c10_AAColumn), Me.dt740_174.M91c10_AAColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c10_AAColumn), value, Me.dt740_174.M91c10_AAColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c10_MM() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c10_MMColumn), Me.dt740_174.M91c10_MMColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c10_MMColumn), value, Me.dt740_174.M91c10_MMColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c11_AAParz() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c11_AAParzColumn), Me.dt740_174.M91c11_AAParzColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c11_AAParzColumn), value, Me.dt740_174.M91c11_AAParzColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c11_MMParz() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c11_MMParzColumn), Me.dt740_174.M91c11_MMParzColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c11_MMParzColumn), value, Me.dt740_174.M91c11_MMParzColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c12() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c12Column), Me.dt740_174.M91c12Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c12Column), value, Me.dt740_174.M91c12Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c12(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c12Column), Me.dt740_174.M91c12Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c13() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c13Column), Me.dt740_174.M91c13Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c13Column), value, Me.dt740_174.M91c13Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c13(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c13Column), Me.dt740_174.M91c13Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c14() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c14Column), Me.dt740_174.M91c14Column.ColumnName)
			End Get
			Set
				Dim strValues As String = " "
				
				strValues = (strValues + "|A")
				strValues = (strValues + "|B")
				strValues = (strValues + "|C")
				
				If value <> "" AndAlso Array.IndexOf(strValues.Split("|"c), value) < 0 Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c14 della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.M91c14Column), value, Me.dt740_174.M91c14Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property M91c15() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c15Column), Me.dt740_174.M91c15Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c15Column), value, Me.dt740_174.M91c15Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c15(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c15Column), Me.dt740_174.M91c15Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Calc_M91c16() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Calc_M91c16Column), Me.dt740_174.Calc_M91c16Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Calc_M91c16Column), value, Me.dt740_174.Calc_M91c16Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c16() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c16Column), Me.dt740_174.M91c16Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c16Column), value, Me.dt740_174.M91c16Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c16(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c16Column), Me.dt740_174.M91c16Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c17() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c17Column), Me.dt740_174.M91c17Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c17Column), value, Me.dt740_174.M91c17Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c17(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c17Column), Me.dt740_174.M91c17Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c18() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c18Column), Me.dt740_174.M91c18Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c18Column), value, Me.dt740_174.M91c18Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c18(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c18Column), Me.dt740_174.M91c18Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Calc_M91c19() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Calc_M91c19Column), Me.dt740_174.Calc_M91c19Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Calc_M91c19Column), value, Me.dt740_174.Calc_M91c19Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c19() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c19Column), Me.dt740_174.M91c19Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c19Column), value, Me.dt740_174.M91c19Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c19(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c19Column), Me.dt740_174.M91c19Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c20() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c20Column), Me.dt740_174.M91c20Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c20Column), value, Me.dt740_174.M91c20Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c20(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c20Column), Me.dt740_174.M91c20Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c21() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c21Column), Me.dt740_174.M91c21Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c21Column), value, Me.dt740_174.M91c21Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c21(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c21Column), Me.dt740_174.M91c21Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c22() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c22Column), Me.dt740_174.M91c22Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c22Column), value, Me.dt740_174.M91c22Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c22(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c22Column), Me.dt740_174.M91c22Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c23() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c23Column), Me.dt740_174.M91c23Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c23Column), value, Me.dt740_174.M91c23Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c23(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c23Column), Me.dt740_174.M91c23Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c24() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c24Column), Me.dt740_174.M91c24Column.ColumnName)
			End Get
			Set
				Dim strValues As String = " "
				
				strValues = (strValues + "|A")
				strValues = (strValues + "|B")
				strValues = (strValues + "|C")
				
				If value <> "" AndAlso Array.IndexOf(strValues.Split("|"c), value) < 0 Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c24 della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.M91c24Column), value, Me.dt740_174.M91c24Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property M91c25() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c25Column), Me.dt740_174.M91c25Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c25Column), value, Me.dt740_174.M91c25Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c25(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c25Column), Me.dt740_174.M91c25Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c26() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c26Column), Me.dt740_174.M91c26Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c26Column), value, Me.dt740_174.M91c26Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c27_AA() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c27_AAColumn), Me.dt740_174.M91c27_AAColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c27_AAColumn), value, Me.dt740_174.M91c27_AAColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c27_MM() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c27_MMColumn), Me.dt740_174.M91c27_MMColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c27_MMColumn), value, Me.dt740_174.M91c27_MMColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c28_AAParz() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c28_AAParzColumn), Me.dt740_174.M91c28_AAParzColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c28_AAParzColumn), value, Me.dt740_174.M91c28_AAParzColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c28_MMParz() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.M91c28_MMParzColumn), Me.dt740_174.M91c28_MMParzColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c28_MMParzColumn), value, Me.dt740_174.M91c28_MMParzColumn.ColumnName)
			End Set
		End Property
		
		Public Property M91c29() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c29Column), Me.dt740_174.M91c29Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c29Column), value, Me.dt740_174.M91c29Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c29(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(Me.dt740_174.M91c29Column), Me.dt740_174.M91c29Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c30() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c30Column), Me.dt740_174.M91c30Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c30Column), value, Me.dt740_174.M91c30Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c30(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c30Column), Me.dt740_174.M91c30Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c31() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.M91c31Column), Me.dt740_174.M91c31Column.ColumnName)
			End Get
			Set
				Dim strValues As String = " "
				
				strValues = (strValues + "|A")
				strValues = (strValues + "|B")
				strValues = (strValues + "|C")
				
				If value <> "" AndAlso Array.IndexOf(strValues.Split("|"c), value) < 0 Then
					Dim strMsg As String = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c31 della tabella 740_174",value.ToString)
					
					MsgBox(strMsg)
				Else
					MyBase.SetField(Me(Me.dt740_174.M91c31Column), value, Me.dt740_174.M91c31Column.ColumnName)
				End If
			End Set
		End Property
		
		Public Property M91c32() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c32Column), Me.dt740_174.M91c32Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c32Column), value, Me.dt740_174.M91c32Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c32(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c32Column), Me.dt740_174.M91c32Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c33() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c33Column), Me.dt740_174.M91c33Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c33Column), value, Me.dt740_174.M91c33Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c33(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c33Column), Me.dt740_174.M91c33Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c34() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c34Column), Me.dt740_174.M91c34Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c34Column), value, Me.dt740_174.M91c34Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c34(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c34Column), Me.dt740_174.M91c34Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Calc_M91c35() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Calc_M91c35Column), Me.dt740_174.Calc_M91c35Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Calc_M91c35Column), value, Me.dt740_174.Calc_M91c35Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c35() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c35Column), Me.dt740_174.M91c35Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c35Column), value, Me.dt740_174.M91c35Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c35(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c35Column), Me.dt740_174.M91c35Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Calc_M91c36() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(Me.dt740_174.Calc_M91c36Column), Me.dt740_174.Calc_M91c36Column.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Calc_M91c36Column), value, Me.dt740_174.Calc_M91c36Column.ColumnName)
			End Set
		End Property
		
		Public Property M91c36() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c36Column), Me.dt740_174.M91c36Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c36Column), value, Me.dt740_174.M91c36Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c36(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c36Column), Me.dt740_174.M91c36Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c37() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c37Column), Me.dt740_174.M91c37Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c37Column), value, Me.dt740_174.M91c37Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c37(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c37Column), Me.dt740_174.M91c37Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c38() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c38Column), Me.dt740_174.M91c38Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c38Column), value, Me.dt740_174.M91c38Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c38(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c38Column), Me.dt740_174.M91c38Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c39() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c39Column), Me.dt740_174.M91c39Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c39Column), value, Me.dt740_174.M91c39Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c39(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c39Column), Me.dt740_174.M91c39Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property M91c40() As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c40Column), Me.dt740_174.M91c40Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.M91c40Column), value, Me.dt740_174.M91c40Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property M91c40(ByVal bolNegative As Boolean) As System.Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_174.M91c40Column), Me.dt740_174.M91c40Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Sys_NumArc() As System.String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_174.Sys_NumArcColumn), Me.dt740_174.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Sys_NumArcColumn), value, Me.dt740_174.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As System.Int32
			Get
				Return MyBase.GetFieldInt(Me(Me.dt740_174.Sys_IdentityColumn), Me.dt740_174.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Sys_IdentityColumn), value, Me.dt740_174.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As System.Int32
			Get
				Return MyBase.GetFieldInt(Me(Me.dt740_174.Sys_NumDicColumn), Me.dt740_174.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_174.Sys_NumDicColumn), value, Me.dt740_174.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
End Class

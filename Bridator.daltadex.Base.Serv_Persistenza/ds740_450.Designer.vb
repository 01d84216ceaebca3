Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class ds740_450
	Inherits DataSetBase

	Private dt740_450 As _740_450DataTable

	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
					  ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If Not (strSchema Is Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
			If Not (ds.Tables("740_450") Is Nothing) Then
				Me.Tables.Add(New _740_450DataTable(ds.Tables("740_450")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		Me.GetSerializationData(info, context)
	End Sub


	Friend Sub InitVars()
		Me.dt740_450 = CType(Me.Tables("740_450"), _740_450DataTable)
		If Not (Me.dt740_450 Is Nothing) Then
			Me.dt740_450.InitVars()
		End If
	End Sub

	Private Sub InitClass()
		Me.DataSetName = "ds740_450"
		Me.EnforceConstraints = True
		Me.dt740_450 = New _740_450DataTable()
		Me.Tables.Add(dt740_450)
	End Sub


	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim orig As DataTable
		For Each orig In Me.Tables
			If Object.Equals(orig.GetType, objtype) Then
				Return CType(orig, DataTableBase)
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _740_450() As _740_450DataTable
		Get
			Return dt740_450
		End Get
	End Property


	Public Overrides Function Clone() As DataSet
		Dim MyClone As ds740_450
		MyClone = CType(MyBase.Clone, ds740_450)
		MyClone.InitVars()
		Return MyClone
	End Function


	' DataTable
	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _740_450DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalcolo As DataColumn
		Private dcSoggettoISA As DataColumn
		Private dcX_HRit As DataColumn
		Private dcX_CreIRESDaRX As DataColumn
		Private dcX_CalcCredIRES As DataColumn
		Private dcX_CreDimAcc As DataColumn
		Private dcX_TotCreF24_RU As DataColumn
		Private dcX_CreDimAccRU As DataColumn
		Private dcX_Calc_Acc As DataColumn
		Private dcX_Ridetermina_I As DataColumn
		Private dcX_Ridetermina As DataColumn
		Private dcX_ImpSog As DataColumn
		Private dcX_Acc98 As DataColumn
		Private dcX_IAcc40 As DataColumn
		Private dcX_Acc1 As DataColumn
		Private dcX_Acc1_Vers As DataColumn
		Private dcX_IIAcc60 As DataColumn
		Private dcX_Acc2 As DataColumn
		Private dcX_AccRid As DataColumn
		Private dcX_IAccDovRid As DataColumn
		Private dcX_IIAccDovRid As DataColumn
		Private dcX_IAccDaVersRid As DataColumn
		Private dcX_IIAccDaVersRid As DataColumn
		Private dcX_IrpCre As DataColumn
		Private dcN_N61CasiPart As DataColumn
		Private dcN_N61RedComp As DataColumn
		Private dcN_N61ImpNetta As DataColumn
		Private dcN_N61Diff As DataColumn
		Private dcN_N62IAcc As DataColumn
		Private dcN_N62IIAcc As DataColumn
		Private dcX_CreIRESDaRX_CS As DataColumn
		Private dcX_CalcCredIRES_CS As DataColumn
		Private dcX_CreDimAcc_CS As DataColumn
		Private dcX_CalcAccContrMin_CS As DataColumn
		Private dcX_Ridetermina_CS_I As DataColumn
		Private dcX_Ridetermina_CS As DataColumn
		Private dcX_AccContrMin_CS As DataColumn
		Private dcX_AccTot_CS As DataColumn
		Private dcX_IAcc_CS As DataColumn
		Private dcX_IAccDaVers_CS As DataColumn
		Private dcX_IAccDaVers_CS_Vers As DataColumn
		Private dcX_IIAcc_CS As DataColumn
		Private dcX_IIAccDaVers_CS As DataColumn
		Private dcX_AccRid_CS As DataColumn
		Private dcX_IAccDovRid_CS As DataColumn
		Private dcX_IIAccDovRid_CS As DataColumn
		Private dcX_IAccDaVersRid_CS As DataColumn
		Private dcX_IIAccDaVersRid_CS As DataColumn
		Private dcX_IrpCre_CS As DataColumn
		Private dcN_IAcc_CS As DataColumn
		Private dcN_IIAcc_CS As DataColumn
		Private dcX_CreIRESDaRX_LM As DataColumn
		Private dcX_CalcCredIRES_LM As DataColumn
		Private dcX_CreDimAcc_LM As DataColumn
		Private dcX_CalcAccContrMin As DataColumn
		Private dcX_Ridetermina_LM_I As DataColumn
		Private dcX_Ridetermina_LM As DataColumn
		Private dcX_AccContrMin As DataColumn
		Private dcX_AccTot As DataColumn
		Private dcX_IAcc As DataColumn
		Private dcX_IAccDaVers As DataColumn
		Private dcX_IAccDaVers_Vers As DataColumn
		Private dcX_IIAcc As DataColumn
		Private dcX_IIAccDaVers As DataColumn
		Private dcX_AccRid_LM As DataColumn
		Private dcX_IAccDovRid_LM As DataColumn
		Private dcX_IIAccDovRid_LM As DataColumn
		Private dcX_IAccDaVersRid_LM As DataColumn
		Private dcX_IIAccDaVersRid_LM As DataColumn
		Private dcX_IrpCre_LM As DataColumn
		Private dcQ_CreIRESDaRX As DataColumn
		Private dcQ_CalcCredIRES As DataColumn
		Private dcQ_CreDimAcc As DataColumn
		Private dcQ_CalcAcconti As DataColumn
		Private dcQ_Imposta As DataColumn
		Private dcQ_AccTot As DataColumn
		Private dcQ_IAccDov As DataColumn
		Private dcQ_IAccDaVers As DataColumn
		Private dcQ_IIAccDov As DataColumn
		Private dcQ_IIAccDaVers As DataColumn
		Private dcQ_IrpCre As DataColumn
		Private dcM_CreIRESDaRX As DataColumn
		Private dcM_CalcCredIRES As DataColumn
		Private dcM_CreDimAcc As DataColumn
		Private dcM_Calc_Acc As DataColumn
		Private dcM_Imposta As DataColumn
		Private dcM_AccTot As DataColumn
		Private dcM_IAcc As DataColumn
		Private dcM_IAccDaVers As DataColumn
		Private dcM_IIAcc As DataColumn
		Private dcM_IIAccDaVers As DataColumn
		Private dcM_IrpCre As DataColumn
		Private dcM2_CreIRESDaRX As DataColumn
		Private dcM2_CalcCredIRES As DataColumn
		Private dcM2_CreDimAcc As DataColumn
		Private dcM2_Calc_Acc As DataColumn
		Private dcM2_Imposta As DataColumn
		Private dcM2_AccTot As DataColumn
		Private dcM2_IAcc As DataColumn
		Private dcM2_IAccDaVers As DataColumn
		Private dcM2_IIAcc As DataColumn
		Private dcM2_IIAccDaVers As DataColumn
		Private dcM2_IrpCre As DataColumn
		Private dcM2_M37IAcc As DataColumn
		Private dcM2_M37IIAcc As DataColumn
		Private dcW_CreIRESDaRX As DataColumn
		Private dcW_CalcCredIRES As DataColumn
		Private dcW_CreDimAcc As DataColumn
		Private dcW_Calc_Acc As DataColumn
		Private dcW_Imposta As DataColumn
		Private dcW_AccTot As DataColumn
		Private dcW_IAcc As DataColumn
		Private dcW_IAccDaVers As DataColumn
		Private dcW_IIAcc As DataColumn
		Private dcW_IIAccDaVers As DataColumn
		Private dcW_IrpCre As DataColumn
		Private dcW2_CreIRESDaRX As DataColumn
		Private dcW2_CalcCredIRES As DataColumn
		Private dcW2_CreDimAcc As DataColumn
		Private dcW2_Calc_Acc As DataColumn
		Private dcW2_Imposta As DataColumn
		Private dcW2_AccTot As DataColumn
		Private dcW2_IAcc As DataColumn
		Private dcW2_IAccDaVers As DataColumn
		Private dcW2_IIAcc As DataColumn
		Private dcW2_IIAccDaVers As DataColumn
		Private dcW2_IrpCre As DataColumn
		Private dcSimulaRide As DataColumn
		Private dcSoggettoISA_Calc As DataColumn
		Private dcW3_CreIRESDaRX As DataColumn
		Private dcW3_CalcCredIRES As DataColumn
		Private dcW3_CreDimAcc As DataColumn
		Private dcW3_Calc_Acc As DataColumn
		Private dcW3_Imposta As DataColumn
		Private dcW3_AccTot As DataColumn
		Private dcW3_IAcc As DataColumn
		Private dcW3_IAccDaVers As DataColumn
		Private dcW3_IIAcc As DataColumn
		Private dcW3_IIAccDaVers As DataColumn
		Private dcW3_IrpCre As DataColumn
		Private dcMetCalcIIAcc_Calc As DataColumn
		Private dcMetCalcIIAcc As DataColumn
		Private dcMaggAccIrap As DataColumn
		Private dcMaggAccImpRedd As DataColumn
		Private dcMaggImpSostCPB As DataColumn
		Private dcCalc_M2_M37IAcc As DataColumn
		Private dcCalc_M2_M37IIAcc As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		Friend Sub New()
			MyBase.New("740_450")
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

		Friend Sub InitVars()

			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCalcolo = MyBase.Columns("Calcolo")
			Me.dcSoggettoISA = MyBase.Columns("SoggettoISA")
			Me.dcX_HRit = MyBase.Columns("X_HRit")
			Me.dcX_CreIRESDaRX = MyBase.Columns("X_CreIRESDaRX")
			Me.dcX_CalcCredIRES = MyBase.Columns("X_CalcCredIRES")
			Me.dcX_CreDimAcc = MyBase.Columns("X_CreDimAcc")
			Me.dcX_TotCreF24_RU = MyBase.Columns("X_TotCreF24_RU")
			Me.dcX_CreDimAccRU = MyBase.Columns("X_CreDimAccRU")
			Me.dcX_Calc_Acc = MyBase.Columns("X_Calc_Acc")
			Me.dcX_Ridetermina_I = MyBase.Columns("X_Ridetermina_I")
			Me.dcX_Ridetermina = MyBase.Columns("X_Ridetermina")
			Me.dcX_ImpSog = MyBase.Columns("X_ImpSog")
			Me.dcX_Acc98 = MyBase.Columns("X_Acc98")
			Me.dcX_IAcc40 = MyBase.Columns("X_IAcc40")
			Me.dcX_Acc1 = MyBase.Columns("X_Acc1")
			Me.dcX_Acc1_Vers = MyBase.Columns("X_Acc1_Vers")
			Me.dcX_IIAcc60 = MyBase.Columns("X_IIAcc60")
			Me.dcX_Acc2 = MyBase.Columns("X_Acc2")
			Me.dcX_AccRid = MyBase.Columns("X_AccRid")
			Me.dcX_IAccDovRid = MyBase.Columns("X_IAccDovRid")
			Me.dcX_IIAccDovRid = MyBase.Columns("X_IIAccDovRid")
			Me.dcX_IAccDaVersRid = MyBase.Columns("X_IAccDaVersRid")
			Me.dcX_IIAccDaVersRid = MyBase.Columns("X_IIAccDaVersRid")
			Me.dcX_IrpCre = MyBase.Columns("X_IrpCre")
			Me.dcN_N61CasiPart = MyBase.Columns("N_N61CasiPart")
			Me.dcN_N61RedComp = MyBase.Columns("N_N61RedComp")
			Me.dcN_N61ImpNetta = MyBase.Columns("N_N61ImpNetta")
			Me.dcN_N61Diff = MyBase.Columns("N_N61Diff")
			Me.dcN_N62IAcc = MyBase.Columns("N_N62IAcc")
			Me.dcN_N62IIAcc = MyBase.Columns("N_N62IIAcc")
			Me.dcX_CreIRESDaRX_CS = MyBase.Columns("X_CreIRESDaRX_CS")
			Me.dcX_CalcCredIRES_CS = MyBase.Columns("X_CalcCredIRES_CS")
			Me.dcX_CreDimAcc_CS = MyBase.Columns("X_CreDimAcc_CS")
			Me.dcX_CalcAccContrMin_CS = MyBase.Columns("X_CalcAccContrMin_CS")
			Me.dcX_Ridetermina_CS_I = MyBase.Columns("X_Ridetermina_CS_I")
			Me.dcX_Ridetermina_CS = MyBase.Columns("X_Ridetermina_CS")
			Me.dcX_AccContrMin_CS = MyBase.Columns("X_AccContrMin_CS")
			Me.dcX_AccTot_CS = MyBase.Columns("X_AccTot_CS")
			Me.dcX_IAcc_CS = MyBase.Columns("X_IAcc_CS")
			Me.dcX_IAccDaVers_CS = MyBase.Columns("X_IAccDaVers_CS")
			Me.dcX_IAccDaVers_CS_Vers = MyBase.Columns("X_IAccDaVers_CS_Vers")
			Me.dcX_IIAcc_CS = MyBase.Columns("X_IIAcc_CS")
			Me.dcX_IIAccDaVers_CS = MyBase.Columns("X_IIAccDaVers_CS")
			Me.dcX_AccRid_CS = MyBase.Columns("X_AccRid_CS")
			Me.dcX_IAccDovRid_CS = MyBase.Columns("X_IAccDovRid_CS")
			Me.dcX_IIAccDovRid_CS = MyBase.Columns("X_IIAccDovRid_CS")
			Me.dcX_IAccDaVersRid_CS = MyBase.Columns("X_IAccDaVersRid_CS")
			Me.dcX_IIAccDaVersRid_CS = MyBase.Columns("X_IIAccDaVersRid_CS")
			Me.dcX_IrpCre_CS = MyBase.Columns("X_IrpCre_CS")
			Me.dcN_IAcc_CS = MyBase.Columns("N_IAcc_CS")
			Me.dcN_IIAcc_CS = MyBase.Columns("N_IIAcc_CS")
			Me.dcX_CreIRESDaRX_LM = MyBase.Columns("X_CreIRESDaRX_LM")
			Me.dcX_CalcCredIRES_LM = MyBase.Columns("X_CalcCredIRES_LM")
			Me.dcX_CreDimAcc_LM = MyBase.Columns("X_CreDimAcc_LM")
			Me.dcX_CalcAccContrMin = MyBase.Columns("X_CalcAccContrMin")
			Me.dcX_Ridetermina_LM_I = MyBase.Columns("X_Ridetermina_LM_I")
			Me.dcX_Ridetermina_LM = MyBase.Columns("X_Ridetermina_LM")
			Me.dcX_AccContrMin = MyBase.Columns("X_AccContrMin")
			Me.dcX_AccTot = MyBase.Columns("X_AccTot")
			Me.dcX_IAcc = MyBase.Columns("X_IAcc")
			Me.dcX_IAccDaVers = MyBase.Columns("X_IAccDaVers")
			Me.dcX_IAccDaVers_Vers = MyBase.Columns("X_IAccDaVers_Vers")
			Me.dcX_IIAcc = MyBase.Columns("X_IIAcc")
			Me.dcX_IIAccDaVers = MyBase.Columns("X_IIAccDaVers")
			Me.dcX_AccRid_LM = MyBase.Columns("X_AccRid_LM")
			Me.dcX_IAccDovRid_LM = MyBase.Columns("X_IAccDovRid_LM")
			Me.dcX_IIAccDovRid_LM = MyBase.Columns("X_IIAccDovRid_LM")
			Me.dcX_IAccDaVersRid_LM = MyBase.Columns("X_IAccDaVersRid_LM")
			Me.dcX_IIAccDaVersRid_LM = MyBase.Columns("X_IIAccDaVersRid_LM")
			Me.dcX_IrpCre_LM = MyBase.Columns("X_IrpCre_LM")
			Me.dcQ_CreIRESDaRX = MyBase.Columns("Q_CreIRESDaRX")
			Me.dcQ_CalcCredIRES = MyBase.Columns("Q_CalcCredIRES")
			Me.dcQ_CreDimAcc = MyBase.Columns("Q_CreDimAcc")
			Me.dcQ_CalcAcconti = MyBase.Columns("Q_CalcAcconti")
			Me.dcQ_Imposta = MyBase.Columns("Q_Imposta")
			Me.dcQ_AccTot = MyBase.Columns("Q_AccTot")
			Me.dcQ_IAccDov = MyBase.Columns("Q_IAccDov")
			Me.dcQ_IAccDaVers = MyBase.Columns("Q_IAccDaVers")
			Me.dcQ_IIAccDov = MyBase.Columns("Q_IIAccDov")
			Me.dcQ_IIAccDaVers = MyBase.Columns("Q_IIAccDaVers")
			Me.dcQ_IrpCre = MyBase.Columns("Q_IrpCre")
			Me.dcM_CreIRESDaRX = MyBase.Columns("M_CreIRESDaRX")
			Me.dcM_CalcCredIRES = MyBase.Columns("M_CalcCredIRES")
			Me.dcM_CreDimAcc = MyBase.Columns("M_CreDimAcc")
			Me.dcM_Calc_Acc = MyBase.Columns("M_Calc_Acc")
			Me.dcM_Imposta = MyBase.Columns("M_Imposta")
			Me.dcM_AccTot = MyBase.Columns("M_AccTot")
			Me.dcM_IAcc = MyBase.Columns("M_IAcc")
			Me.dcM_IAccDaVers = MyBase.Columns("M_IAccDaVers")
			Me.dcM_IIAcc = MyBase.Columns("M_IIAcc")
			Me.dcM_IIAccDaVers = MyBase.Columns("M_IIAccDaVers")
			Me.dcM_IrpCre = MyBase.Columns("M_IrpCre")
			Me.dcM2_CreIRESDaRX = MyBase.Columns("M2_CreIRESDaRX")
			Me.dcM2_CalcCredIRES = MyBase.Columns("M2_CalcCredIRES")
			Me.dcM2_CreDimAcc = MyBase.Columns("M2_CreDimAcc")
			Me.dcM2_Calc_Acc = MyBase.Columns("M2_Calc_Acc")
			Me.dcM2_Imposta = MyBase.Columns("M2_Imposta")
			Me.dcM2_AccTot = MyBase.Columns("M2_AccTot")
			Me.dcM2_IAcc = MyBase.Columns("M2_IAcc")
			Me.dcM2_IAccDaVers = MyBase.Columns("M2_IAccDaVers")
			Me.dcM2_IIAcc = MyBase.Columns("M2_IIAcc")
			Me.dcM2_IIAccDaVers = MyBase.Columns("M2_IIAccDaVers")
			Me.dcM2_IrpCre = MyBase.Columns("M2_IrpCre")
			Me.dcM2_M37IAcc = MyBase.Columns("M2_M37IAcc")
			Me.dcM2_M37IIAcc = MyBase.Columns("M2_M37IIAcc")
			Me.dcW_CreIRESDaRX = MyBase.Columns("W_CreIRESDaRX")
			Me.dcW_CalcCredIRES = MyBase.Columns("W_CalcCredIRES")
			Me.dcW_CreDimAcc = MyBase.Columns("W_CreDimAcc")
			Me.dcW_Calc_Acc = MyBase.Columns("W_Calc_Acc")
			Me.dcW_Imposta = MyBase.Columns("W_Imposta")
			Me.dcW_AccTot = MyBase.Columns("W_AccTot")
			Me.dcW_IAcc = MyBase.Columns("W_IAcc")
			Me.dcW_IAccDaVers = MyBase.Columns("W_IAccDaVers")
			Me.dcW_IIAcc = MyBase.Columns("W_IIAcc")
			Me.dcW_IIAccDaVers = MyBase.Columns("W_IIAccDaVers")
			Me.dcW_IrpCre = MyBase.Columns("W_IrpCre")
			Me.dcW2_CreIRESDaRX = MyBase.Columns("W2_CreIRESDaRX")
			Me.dcW2_CalcCredIRES = MyBase.Columns("W2_CalcCredIRES")
			Me.dcW2_CreDimAcc = MyBase.Columns("W2_CreDimAcc")
			Me.dcW2_Calc_Acc = MyBase.Columns("W2_Calc_Acc")
			Me.dcW2_Imposta = MyBase.Columns("W2_Imposta")
			Me.dcW2_AccTot = MyBase.Columns("W2_AccTot")
			Me.dcW2_IAcc = MyBase.Columns("W2_IAcc")
			Me.dcW2_IAccDaVers = MyBase.Columns("W2_IAccDaVers")
			Me.dcW2_IIAcc = MyBase.Columns("W2_IIAcc")
			Me.dcW2_IIAccDaVers = MyBase.Columns("W2_IIAccDaVers")
			Me.dcW2_IrpCre = MyBase.Columns("W2_IrpCre")
			Me.dcSimulaRide = MyBase.Columns("SimulaRide")
			Me.dcSoggettoISA_Calc = MyBase.Columns("SoggettoISA_Calc")
			Me.dcW3_CreIRESDaRX = MyBase.Columns("W3_CreIRESDaRX")
			Me.dcW3_CalcCredIRES = MyBase.Columns("W3_CalcCredIRES")
			Me.dcW3_CreDimAcc = MyBase.Columns("W3_CreDimAcc")
			Me.dcW3_Calc_Acc = MyBase.Columns("W3_Calc_Acc")
			Me.dcW3_Imposta = MyBase.Columns("W3_Imposta")
			Me.dcW3_AccTot = MyBase.Columns("W3_AccTot")
			Me.dcW3_IAcc = MyBase.Columns("W3_IAcc")
			Me.dcW3_IAccDaVers = MyBase.Columns("W3_IAccDaVers")
			Me.dcW3_IIAcc = MyBase.Columns("W3_IIAcc")
			Me.dcW3_IIAccDaVers = MyBase.Columns("W3_IIAccDaVers")
			Me.dcW3_IrpCre = MyBase.Columns("W3_IrpCre")
			Me.dcMetCalcIIAcc_Calc = MyBase.Columns("MetCalcIIAcc_Calc")
			Me.dcMetCalcIIAcc = MyBase.Columns("MetCalcIIAcc")
			Me.dcMaggAccIrap = MyBase.Columns("MaggAccIrap")
			Me.dcMaggAccImpRedd = MyBase.Columns("MaggAccImpRedd")
			Me.dcMaggImpSostCPB = MyBase.Columns("MaggImpSostCPB")
			Me.dcCalc_M2_M37IAcc = MyBase.Columns("Calc_M2_M37IAcc")
			Me.dcCalc_M2_M37IIAcc = MyBase.Columns("Calc_M2_M37IIAcc")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

	End Class

End Class

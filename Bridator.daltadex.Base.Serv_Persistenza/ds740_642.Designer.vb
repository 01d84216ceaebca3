Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_642
    Inherits DataSetBase
    
    Private dt740_642 As _740_642DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_642")) Is Nothing) Then
                MyBase.Tables.Add(New _740_642DataTable(ds.Tables("740_642")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info,context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_642 = CType(MyBase.Tables("740_642"),_740_642DataTable)
        If (Not (Me.dt740_642) Is Nothing) Then
            Me.dt740_642.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_642"
		MyBase.EnforceConstraints = true
		Me.dt740_642 = New _740_642DataTable
        MyBase.Tables.Add(Me.dt740_642)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		For Each tabella As Global.System.Data.DataTable In MyBase.Tables
			If Object.Equals(tabella.GetType, objtype) Then
				Return tabella
			End If
		Next
		Return Nothing
    End Function

    
    Public ReadOnly Property _740_642() As _740_642DataTable
        Get
            Return Me.dt740_642
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_642=CType(MyBase.Clone,ds740_642)
        cln.InitVars
        Return cln
    End Function
    
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_642DataTable
        Inherits DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcDatiModCU As Global.System.Data.DataColumn
        
        Private dcCalc_L As Global.System.Data.DataColumn
        
        Private dcL1Tipo As Global.System.Data.DataColumn
        
        Private dcL1Uti As Global.System.Data.DataColumn
        
        Private dcL1Red As Global.System.Data.DataColumn
        
        Private dcL1Rit As Global.System.Data.DataColumn
        
        Private dcL1BTipo As Global.System.Data.DataColumn
        
        Private dcL1BUti As Global.System.Data.DataColumn
        
        Private dcL1BRed As Global.System.Data.DataColumn
        
        Private dcL1BRit As Global.System.Data.DataColumn
        
        Private dcL1CTipo As Global.System.Data.DataColumn
        
        Private dcL1CUti As Global.System.Data.DataColumn
        
        Private dcL1CRed As Global.System.Data.DataColumn
        
        Private dcL1CRit As Global.System.Data.DataColumn
        
        Private dcL1DTipo As Global.System.Data.DataColumn
        
        Private dcL1DUti As Global.System.Data.DataColumn
        
        Private dcL1DRed As Global.System.Data.DataColumn
        
        Private dcL1DRit As Global.System.Data.DataColumn
        
        Private dcL1ETipo As Global.System.Data.DataColumn
        
        Private dcL1EUti As Global.System.Data.DataColumn
        
        Private dcL1ERed As Global.System.Data.DataColumn
        
        Private dcL1ERit As Global.System.Data.DataColumn
        
        Private dcL1FTipo As Global.System.Data.DataColumn
        
        Private dcL1FUti As Global.System.Data.DataColumn
        
        Private dcL1FRed As Global.System.Data.DataColumn
        
        Private dcL1FRit As Global.System.Data.DataColumn
        
        Private dcL1GTipo As Global.System.Data.DataColumn
        
        Private dcL1GUti As Global.System.Data.DataColumn
        
        Private dcL1GRed As Global.System.Data.DataColumn
        
        Private dcL1GRit As Global.System.Data.DataColumn
        
        Private dcL1HTipo As Global.System.Data.DataColumn
        
        Private dcL1HUti As Global.System.Data.DataColumn
        
        Private dcL1HRed As Global.System.Data.DataColumn
        
        Private dcL1HRit As Global.System.Data.DataColumn
        
        Private dcL2Tipo As Global.System.Data.DataColumn
        
        Private dcL2Red As Global.System.Data.DataColumn
        
        Private dcL2Rit As Global.System.Data.DataColumn
        
        Private dcL2BTipo As Global.System.Data.DataColumn
        
        Private dcL2BRed As Global.System.Data.DataColumn
        
        Private dcL2BRit As Global.System.Data.DataColumn
        
        Private dcL2CTipo As Global.System.Data.DataColumn
        
        Private dcL2CRed As Global.System.Data.DataColumn
        
        Private dcL2CRit As Global.System.Data.DataColumn
        
        Private dcL2DTipo As Global.System.Data.DataColumn
        
        Private dcL2DRed As Global.System.Data.DataColumn
        
        Private dcL2DRit As Global.System.Data.DataColumn
        
        Private dcL2ETipo As Global.System.Data.DataColumn
        
        Private dcL2ERed As Global.System.Data.DataColumn
        
        Private dcL2ERit As Global.System.Data.DataColumn
        
        Private dcL2FTipo As Global.System.Data.DataColumn
        
        Private dcL2FRed As Global.System.Data.DataColumn
        
        Private dcL2FRit As Global.System.Data.DataColumn
        
        Private dcL2GTipo As Global.System.Data.DataColumn
        
        Private dcL2GRed As Global.System.Data.DataColumn
        
        Private dcL2GRit As Global.System.Data.DataColumn
        
        Private dcL2HTipo As Global.System.Data.DataColumn
        
        Private dcL2HRed As Global.System.Data.DataColumn
        
        Private dcL2HRit As Global.System.Data.DataColumn
        
        Private dcSoggContPrev As Global.System.Data.DataColumn
        
        Private dcL3TotRed As Global.System.Data.DataColumn
        
        Private dcL3TotRit As Global.System.Data.DataColumn
        
        Private dcNumMod_IB As Global.System.Data.DataColumn
        
        Private dcL4Red As Global.System.Data.DataColumn
        
        Private dcL4CreFoCom As Global.System.Data.DataColumn
        
        Private dcL4CreEst As Global.System.Data.DataColumn
        
        Private dcL4Rit As Global.System.Data.DataColumn
        
        Private dcL4Ecc As Global.System.Data.DataColumn
        
        Private dcL4AltriCre As Global.System.Data.DataColumn
        
        Private dcL4Acc As Global.System.Data.DataColumn
        
        Private dcL4ImpEst As Global.System.Data.DataColumn
        
        Private dcL5Red As Global.System.Data.DataColumn
        
        Private dcL5Spe As Global.System.Data.DataColumn
        
        Private dcL6Red As Global.System.Data.DataColumn
        
        Private dcL6Spe As Global.System.Data.DataColumn
        
        Private dcL6RedBis As Global.System.Data.DataColumn
        
        Private dcL6SpeBis As Global.System.Data.DataColumn
        
        Private dcL7Red As Global.System.Data.DataColumn
        
        Private dcL7Spe As Global.System.Data.DataColumn
        
        Private dcL8Red As Global.System.Data.DataColumn
        
        Private dcL8Spe As Global.System.Data.DataColumn
        
        Private dcL9Red As Global.System.Data.DataColumn
        
        Private dcL9Spe As Global.System.Data.DataColumn
        
        Private dcL10Red As Global.System.Data.DataColumn
        
        Private dcL10Spe As Global.System.Data.DataColumn
        
        Private dcL10CS As Global.System.Data.DataColumn
        
        Private dcL10RedCS As Global.System.Data.DataColumn
        
        Private dcL10SpeCS As Global.System.Data.DataColumn
        
        Private dcL10CodiceCIN As Global.System.Data.DataColumn
        
        Private dcL10LocCS As Global.System.Data.DataColumn
        
        Private dcL10LocCSc7 As Global.System.Data.DataColumn
        
        Private dcL10TotRedditi As Global.System.Data.DataColumn
        
        Private dcL10TotSpese As Global.System.Data.DataColumn
        
        Private dcNumIns_L10 As Global.System.Data.DataColumn
        
        Private dcL11Red As Global.System.Data.DataColumn
        
        Private dcL12Redc1_DivSucc As Global.System.Data.DataColumn
        
        Private dcL12Redc1_QuoSoc As Global.System.Data.DataColumn
        
        Private dcL12Redc1 As Global.System.Data.DataColumn
        
        Private dcL12Redc2 As Global.System.Data.DataColumn
        
        Private dcL12Redc3 As Global.System.Data.DataColumn
        
        Private dcL13Punto4CU_L As Global.System.Data.DataColumn
        
        Private dcL13Punto4CU_L1 As Global.System.Data.DataColumn
        
        Private dcL13Red As Global.System.Data.DataColumn
        
        Private dcL13RedBis As Global.System.Data.DataColumn
        
        Private dcL14Punto4CU_V1 As Global.System.Data.DataColumn
        
        Private dcL14AltriDati As Global.System.Data.DataColumn
        
        Private dcL14Red As Global.System.Data.DataColumn
        
        Private dcL14Bis As Global.System.Data.DataColumn
        
        Private dcL14Spe As Global.System.Data.DataColumn
        
        Private dcL14BPunto4CU_V1 As Global.System.Data.DataColumn
        
        Private dcL14BAltriDati As Global.System.Data.DataColumn
        
        Private dcL14BRed As Global.System.Data.DataColumn
        
        Private dcL14BBis As Global.System.Data.DataColumn
        
        Private dcL14BSpe As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15Punto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15AltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrev As Global.System.Data.DataColumn
        
        Private dcCalcL15Red As Global.System.Data.DataColumn
        
        Private dcL15AltriDati As Global.System.Data.DataColumn
        
        Private dcL15Red As Global.System.Data.DataColumn
        
        Private dcL15RedBis As Global.System.Data.DataColumn
        
        Private dcL15Spe As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15BPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15BAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevB As Global.System.Data.DataColumn
        
        Private dcCalcL15BRed As Global.System.Data.DataColumn
        
        Private dcL15BAltriDati As Global.System.Data.DataColumn
        
        Private dcL15BRed As Global.System.Data.DataColumn
        
        Private dcL15BRedBis As Global.System.Data.DataColumn
        
        Private dcL15BSpe As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15CPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15CAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevC As Global.System.Data.DataColumn
        
        Private dcCalcL15CRed As Global.System.Data.DataColumn
        
        Private dcL15CAltriDati As Global.System.Data.DataColumn
        
        Private dcL15CRed As Global.System.Data.DataColumn
        
        Private dcL15CRedBis As Global.System.Data.DataColumn
        
        Private dcL15CSpe As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_M As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_M2 As Global.System.Data.DataColumn
        
        Private dcL15DPunto4CU_O As Global.System.Data.DataColumn
        
        Private dcL15DAltriComp As Global.System.Data.DataColumn
        
        Private dcSoggPrevD As Global.System.Data.DataColumn
        
        Private dcCalcL15DRed As Global.System.Data.DataColumn
        
        Private dcL15DAltriDati As Global.System.Data.DataColumn
        
        Private dcL15DRed As Global.System.Data.DataColumn
        
        Private dcL15DRedBis As Global.System.Data.DataColumn
        
        Private dcL15DSpe As Global.System.Data.DataColumn
        
        Private dcL16Punto4CU_M1 As Global.System.Data.DataColumn
        
        Private dcL16Punto4CU_O1 As Global.System.Data.DataColumn
        
        Private dcL16AltriDati As Global.System.Data.DataColumn
        
        Private dcL16Red As Global.System.Data.DataColumn
        
        Private dcL16RedBis As Global.System.Data.DataColumn
        
        Private dcL16Spe As Global.System.Data.DataColumn
        
        Private dcL16BPunto4CU_M1 As Global.System.Data.DataColumn
        
        Private dcL16BPunto4CU_O1 As Global.System.Data.DataColumn
        
        Private dcL16BAltriDati As Global.System.Data.DataColumn
        
        Private dcL16BRed As Global.System.Data.DataColumn
        
        Private dcL16BRedBis As Global.System.Data.DataColumn
        
        Private dcL16BSpe As Global.System.Data.DataColumn
        
        Private dcL17Red As Global.System.Data.DataColumn
        
        Private dcL17Spe As Global.System.Data.DataColumn
        
        Private dcL18Red As Global.System.Data.DataColumn
        
        Private dcL18Spe As Global.System.Data.DataColumn
        
        Private dcL19Red As Global.System.Data.DataColumn
        
        Private dcL20CURitenute As Global.System.Data.DataColumn
        
        Private dcL20AltreRit As Global.System.Data.DataColumn
        
        Private dcL20Red As Global.System.Data.DataColumn
        
        Private dcCalc_L_IIB As Global.System.Data.DataColumn
        
        Private dcL21Red As Global.System.Data.DataColumn
        
        Private dcL21RedCampione As Global.System.Data.DataColumn
        
        Private dcL22Red As Global.System.Data.DataColumn
        
        Private dcL22Spe As Global.System.Data.DataColumn
        
        Private dcL23Red As Global.System.Data.DataColumn
        
        Private dcL23Spe As Global.System.Data.DataColumn
        
        Private dcL24Redc1 As Global.System.Data.DataColumn
        
        Private dcL24Redc3 As Global.System.Data.DataColumn
        
        Private dcQuotaCampione As Global.System.Data.DataColumn
        
        Private dcCalc_L_III As Global.System.Data.DataColumn
        
        Private dcL25Punto4CU_B As Global.System.Data.DataColumn
        
        Private dcL25AltriDati As Global.System.Data.DataColumn
        
        Private dcL25 As Global.System.Data.DataColumn
        
        Private dcL25Bis As Global.System.Data.DataColumn
        
        Private dcL25BPunto4CU_B As Global.System.Data.DataColumn
        
        Private dcL25BAltriDati As Global.System.Data.DataColumn
        
        Private dcL25B As Global.System.Data.DataColumn
        
        Private dcL25BBis As Global.System.Data.DataColumn
        
        Private dcL26_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26AltriDati As Global.System.Data.DataColumn
        
        Private dcL26TipoComp As Global.System.Data.DataColumn
        
        Private dcL26 As Global.System.Data.DataColumn
        
        Private dcL26B_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26BAltriDati As Global.System.Data.DataColumn
        
        Private dcL26BTipoComp As Global.System.Data.DataColumn
        
        Private dcL26B As Global.System.Data.DataColumn
        
        Private dcL26C_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26CAltriDati As Global.System.Data.DataColumn
        
        Private dcL26CTipoComp As Global.System.Data.DataColumn
        
        Private dcL26C As Global.System.Data.DataColumn
        
        Private dcL26D_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL26DAltriDati As Global.System.Data.DataColumn
        
        Private dcL26DTipoComp As Global.System.Data.DataColumn
        
        Private dcL26D As Global.System.Data.DataColumn
        
        Private dcL26_ReddCassPrev As Global.System.Data.DataColumn
        
        Private dcReddAltreCasse As Global.System.Data.DataColumn
        
        Private dcL27Punto4CU_C As Global.System.Data.DataColumn
        
        Private dcL27Punto4CU_D As Global.System.Data.DataColumn
        
        Private dcL27_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL27AltriDati As Global.System.Data.DataColumn
        
        Private dcCalcL27 As Global.System.Data.DataColumn
        
        Private dcL27 As Global.System.Data.DataColumn
        
        Private dcL27Bis As Global.System.Data.DataColumn
        
        Private dcL27BPunto4CU_C As Global.System.Data.DataColumn
        
        Private dcL27BPunto4CU_D As Global.System.Data.DataColumn
        
        Private dcL27B_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL27BAltriDati As Global.System.Data.DataColumn
        
        Private dcCalcL27B As Global.System.Data.DataColumn
        
        Private dcL27B As Global.System.Data.DataColumn
        
        Private dcL27BBis As Global.System.Data.DataColumn
        
        Private dcL28SportProCamp As Global.System.Data.DataColumn
        
        Private dcL28SportPro As Global.System.Data.DataColumn
        
        Private dcL29_SoggPrev As Global.System.Data.DataColumn
        
        Private dcL29SportDilCamp As Global.System.Data.DataColumn
        
        Private dcL29SportDil As Global.System.Data.DataColumn
        
        Private dcL30 As Global.System.Data.DataColumn
        
        Private dcL31_Eta As Global.System.Data.DataColumn
        
        Private dcL31Ded1 As Global.System.Data.DataColumn
        
        Private dcL31Ded1_40 As Global.System.Data.DataColumn
        
        Private dcL31Ded2 As Global.System.Data.DataColumn
        
        Private dcL31 As Global.System.Data.DataColumn
        
        Private dcL32 As Global.System.Data.DataColumn
        
        Private dcL33CURitenute As Global.System.Data.DataColumn
        
        Private dcL33AltreRit As Global.System.Data.DataColumn
        
        Private dcL33 As Global.System.Data.DataColumn
        
        Private dcL34c1 As Global.System.Data.DataColumn
        
        Private dcL34c2 As Global.System.Data.DataColumn
        
        Private dcL34c3 As Global.System.Data.DataColumn
        
        Private dcTotRedCampione As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Private dcL24c2 As Global.System.Data.DataColumn
        
        Private dcL24c4 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_642")
            Me.InitClass
            MyBase.NomeDatabase="BNSTUDIO-2025"
            MyBase.YearForDbUnico="2025"
            MyBase.Schema =""
            MyBase.OrdineAggiornamento =0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase="BNSTUDIO-2025"
            MyBase.YearForDbUnico="2025"
            MyBase.Schema =""
            MyBase.OrdineAggiornamento =0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
    End Class
    
End Class

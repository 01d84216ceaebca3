Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_059
	Inherits DataSetBase
	Private dt740_059 As _740_059DataTable
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_059") Is Nothing Then
                Tables.Add(New _740_059DataTable(ds.Tables("740_059")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    Friend Sub InitVars()
        dt740_059 = CType(Tables("740_059"), _740_059DataTable)
        If Not dt740_059 Is Nothing Then
            dt740_059.InitVars()
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_059"
        Me.EnforceConstraints = True
        dt740_059 = New _740_059DataTable
        Tables.Add(dt740_059)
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
                Return dt
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _740_059() As _740_059DataTable
        Get
            Return dt740_059
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim Tmp = CType(MyBase.Clone(), ds740_059)
        Tmp.InitVars()
        Return Tmp
    End Function
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_059DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_If As DataColumn
        Private dcPassaH As DataColumn
        Private dcCodifNew As DataColumn
        Private dcRedImp As DataColumn
        Private dcRitenute As DataColumn
        Private dcCredDiv As DataColumn
        Private dcCreLim As DataColumn
        Private dcEccImp As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpContrEst As DataColumn
        Private dcRedImp_Ires As DataColumn
        Private dcRedMin As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcPercTit As DataColumn
        Private dcTotQuoImp As DataColumn
        Private dcTotReddEseZFU As DataColumn
        Private dcTotQuoRit As DataColumn
        Private dcTotQuoCre As DataColumn
        Private dcUtiCreLim As DataColumn
        Private dcTotEccImp As DataColumn
        Private dcTotAccVers As DataColumn
        Private dcTotQuoImp_Ires As DataColumn
        Private dcTotQuoMin As DataColumn
        Private dcTotQuoMin_Ires As DataColumn
        Private dcTotDiCuiNoUti As DataColumn
        Private dcTotACE As DataColumn
        Private dcTotImpContrEst As DataColumn
        Private dcN1_CodAna As DataColumn
        Private dcN1_DatVarAna As DataColumn
        Private dcN1_OraVarAna As DataColumn
        Private dcN1_DatVarCar As DataColumn
        Private dcN1_OraVarCar As DataColumn
        Private dcN1_CodFis As DataColumn
        Private dcN1_Cognome As DataColumn
        Private dcN1_Nome As DataColumn
        Private dcN1_Telefono As DataColumn
        Private dcN1_CodComN As DataColumn
        Private dcN1_ComNas As DataColumn
        Private dcN1_ProNas As DataColumn
        Private dcN1_DatNas As DataColumn
        Private dcN1_Sesso As DataColumn
        Private dcN1_CodComR As DataColumn
        Private dcN1_ComRes As DataColumn
        Private dcN1_ProRes As DataColumn
        Private dcN1_IndRes As DataColumn
        Private dcN1_CapRes As DataColumn
        Private dcN1_CodComD As DataColumn
        Private dcN1_ComDom As DataColumn
        Private dcN1_ProDom As DataColumn
        Private dcN1_IndDom As DataColumn
        Private dcN1_CapDom As DataColumn
        Private dcN1_Quota As DataColumn
        Private dcN1_QuotaPer As DataColumn
        Private dcN1_GGPer As DataColumn
        Private dcN1_QuoImp As DataColumn
        Private dcN1_ReddEseZFU As DataColumn
        Private dcN1_QuoRit As DataColumn
        Private dcN1_QuoCre As DataColumn
        Private dcN1_UtiCreLim As DataColumn
        Private dcN1_EccImp As DataColumn
        Private dcN1_AccVers As DataColumn
        Private dcN1_QuoImp_Ires As DataColumn
        Private dcN1_QuoMin As DataColumn
        Private dcN1_QuoMin_Ires As DataColumn
        Private dcN1_DiCuiNoUti As DataColumn
        Private dcN1_ACE As DataColumn
        Private dcN1_ImpContrEst As DataColumn
        Private dcN2_CodAna As DataColumn
        Private dcN2_DatVarAna As DataColumn
        Private dcN2_OraVarAna As DataColumn
        Private dcN2_DatVarCar As DataColumn
        Private dcN2_OraVarCar As DataColumn
        Private dcN2_CodFis As DataColumn
        Private dcN2_Cognome As DataColumn
        Private dcN2_Nome As DataColumn
        Private dcN2_Telefono As DataColumn
        Private dcN2_CodComN As DataColumn
        Private dcN2_ComNas As DataColumn
        Private dcN2_ProNas As DataColumn
        Private dcN2_DatNas As DataColumn
        Private dcN2_Sesso As DataColumn
        Private dcN2_CodComR As DataColumn
        Private dcN2_ComRes As DataColumn
        Private dcN2_ProRes As DataColumn
        Private dcN2_IndRes As DataColumn
        Private dcN2_CapRes As DataColumn
        Private dcN2_CodComD As DataColumn
        Private dcN2_ComDom As DataColumn
        Private dcN2_ProDom As DataColumn
        Private dcN2_IndDom As DataColumn
        Private dcN2_CapDom As DataColumn
        Private dcN2_Quota As DataColumn
        Private dcN2_QuotaPer As DataColumn
        Private dcN2_GGPer As DataColumn
        Private dcN2_QuoImp As DataColumn
        Private dcN2_ReddEseZFU As DataColumn
        Private dcN2_QuoRit As DataColumn
        Private dcN2_QuoCre As DataColumn
        Private dcN2_UtiCreLim As DataColumn
        Private dcN2_EccImp As DataColumn
        Private dcN2_AccVers As DataColumn
        Private dcN2_QuoImp_Ires As DataColumn
        Private dcN2_QuoMin As DataColumn
        Private dcN2_QuoMin_Ires As DataColumn
        Private dcN2_DiCuiNoUti As DataColumn
        Private dcN2_ACE As DataColumn
        Private dcN2_ImpContrEst As DataColumn
        Private dcN3_CodAna As DataColumn
        Private dcN3_DatVarAna As DataColumn
        Private dcN3_OraVarAna As DataColumn
        Private dcN3_DatVarCar As DataColumn
        Private dcN3_OraVarCar As DataColumn
        Private dcN3_CodFis As DataColumn
        Private dcN3_Cognome As DataColumn
        Private dcN3_Nome As DataColumn
        Private dcN3_Telefono As DataColumn
        Private dcN3_CodComN As DataColumn
        Private dcN3_ComNas As DataColumn
        Private dcN3_ProNas As DataColumn
        Private dcN3_DatNas As DataColumn
        Private dcN3_Sesso As DataColumn
        Private dcN3_CodComR As DataColumn
        Private dcN3_ComRes As DataColumn
        Private dcN3_ProRes As DataColumn
        Private dcN3_IndRes As DataColumn
        Private dcN3_CapRes As DataColumn
        Private dcN3_CodComD As DataColumn
        Private dcN3_ComDom As DataColumn
        Private dcN3_ProDom As DataColumn
        Private dcN3_IndDom As DataColumn
        Private dcN3_CapDom As DataColumn
        Private dcN3_Quota As DataColumn
        Private dcN3_QuotaPer As DataColumn
        Private dcN3_GGPer As DataColumn
        Private dcN3_QuoImp As DataColumn
        Private dcN3_ReddEseZFU As DataColumn
        Private dcN3_QuoRit As DataColumn
        Private dcN3_QuoCre As DataColumn
        Private dcN3_UtiCreLim As DataColumn
        Private dcN3_EccImp As DataColumn
        Private dcN3_AccVers As DataColumn
        Private dcN3_QuoImp_Ires As DataColumn
        Private dcN3_QuoMin As DataColumn
        Private dcN3_QuoMin_Ires As DataColumn
        Private dcN3_DiCuiNoUti As DataColumn
        Private dcN3_ACE As DataColumn
        Private dcN3_ImpContrEst As DataColumn
        Private dcN4_CodAna As DataColumn
        Private dcN4_DatVarAna As DataColumn
        Private dcN4_OraVarAna As DataColumn
        Private dcN4_DatVarCar As DataColumn
        Private dcN4_OraVarCar As DataColumn
        Private dcN4_CodFis As DataColumn
        Private dcN4_Cognome As DataColumn
        Private dcN4_Nome As DataColumn
        Private dcN4_Telefono As DataColumn
        Private dcN4_CodComN As DataColumn
        Private dcN4_ComNas As DataColumn
        Private dcN4_ProNas As DataColumn
        Private dcN4_DatNas As DataColumn
        Private dcN4_Sesso As DataColumn
        Private dcN4_CodComR As DataColumn
        Private dcN4_ComRes As DataColumn
        Private dcN4_ProRes As DataColumn
        Private dcN4_IndRes As DataColumn
        Private dcN4_CapRes As DataColumn
        Private dcN4_CodComD As DataColumn
        Private dcN4_ComDom As DataColumn
        Private dcN4_ProDom As DataColumn
        Private dcN4_IndDom As DataColumn
        Private dcN4_CapDom As DataColumn
        Private dcN4_Quota As DataColumn
        Private dcN4_QuotaPer As DataColumn
        Private dcN4_GGPer As DataColumn
        Private dcN4_QuoImp As DataColumn
        Private dcN4_ReddEseZFU As DataColumn
        Private dcN4_QuoRit As DataColumn
        Private dcN4_QuoCre As DataColumn
        Private dcN4_UtiCreLim As DataColumn
        Private dcN4_EccImp As DataColumn
        Private dcN4_AccVers As DataColumn
        Private dcN4_QuoImp_Ires As DataColumn
        Private dcN4_QuoMin As DataColumn
        Private dcN4_QuoMin_Ires As DataColumn
        Private dcN4_DiCuiNoUti As DataColumn
        Private dcN4_ACE As DataColumn
        Private dcN4_ImpContrEst As DataColumn
        Private dcN5_CodAna As DataColumn
        Private dcN5_DatVarAna As DataColumn
        Private dcN5_OraVarAna As DataColumn
        Private dcN5_DatVarCar As DataColumn
        Private dcN5_OraVarCar As DataColumn
        Private dcN5_CodFis As DataColumn
        Private dcN5_Cognome As DataColumn
        Private dcN5_Nome As DataColumn
        Private dcN5_Telefono As DataColumn
        Private dcN5_CodComN As DataColumn
        Private dcN5_ComNas As DataColumn
        Private dcN5_ProNas As DataColumn
        Private dcN5_DatNas As DataColumn
        Private dcN5_Sesso As DataColumn
        Private dcN5_CodComR As DataColumn
        Private dcN5_ComRes As DataColumn
        Private dcN5_ProRes As DataColumn
        Private dcN5_IndRes As DataColumn
        Private dcN5_CapRes As DataColumn
        Private dcN5_CodComD As DataColumn
        Private dcN5_ComDom As DataColumn
        Private dcN5_ProDom As DataColumn
        Private dcN5_IndDom As DataColumn
        Private dcN5_CapDom As DataColumn
        Private dcN5_Quota As DataColumn
        Private dcN5_QuotaPer As DataColumn
        Private dcN5_GGPer As DataColumn
        Private dcN5_QuoImp As DataColumn
        Private dcN5_ReddEseZFU As DataColumn
        Private dcN5_QuoRit As DataColumn
        Private dcN5_QuoCre As DataColumn
        Private dcN5_UtiCreLim As DataColumn
        Private dcN5_EccImp As DataColumn
        Private dcN5_AccVers As DataColumn
        Private dcN5_QuoImp_Ires As DataColumn
        Private dcN5_QuoMin As DataColumn
        Private dcN5_QuoMin_Ires As DataColumn
        Private dcN5_DiCuiNoUti As DataColumn
        Private dcN5_ACE As DataColumn
        Private dcN5_ImpContrEst As DataColumn
        Private dcN6_CodAna As DataColumn
        Private dcN6_DatVarAna As DataColumn
        Private dcN6_OraVarAna As DataColumn
        Private dcN6_DatVarCar As DataColumn
        Private dcN6_OraVarCar As DataColumn
        Private dcN6_CodFis As DataColumn
        Private dcN6_Cognome As DataColumn
        Private dcN6_Nome As DataColumn
        Private dcN6_Telefono As DataColumn
        Private dcN6_CodComN As DataColumn
        Private dcN6_ComNas As DataColumn
        Private dcN6_ProNas As DataColumn
        Private dcN6_DatNas As DataColumn
        Private dcN6_Sesso As DataColumn
        Private dcN6_CodComR As DataColumn
        Private dcN6_ComRes As DataColumn
        Private dcN6_ProRes As DataColumn
        Private dcN6_IndRes As DataColumn
        Private dcN6_CapRes As DataColumn
        Private dcN6_CodComD As DataColumn
        Private dcN6_ComDom As DataColumn
        Private dcN6_ProDom As DataColumn
        Private dcN6_IndDom As DataColumn
        Private dcN6_CapDom As DataColumn
        Private dcN6_Quota As DataColumn
        Private dcN6_QuotaPer As DataColumn
        Private dcN6_GGPer As DataColumn
        Private dcN6_QuoImp As DataColumn
        Private dcN6_ReddEseZFU As DataColumn
        Private dcN6_QuoRit As DataColumn
        Private dcN6_QuoCre As DataColumn
        Private dcN6_UtiCreLim As DataColumn
        Private dcN6_EccImp As DataColumn
        Private dcN6_AccVers As DataColumn
        Private dcN6_QuoImp_Ires As DataColumn
        Private dcN6_QuoMin As DataColumn
        Private dcN6_QuoMin_Ires As DataColumn
        Private dcN6_DiCuiNoUti As DataColumn
        Private dcN6_ACE As DataColumn
        Private dcN6_ImpContrEst As DataColumn
        Private dcPerPart As DataColumn
        Private dcACE As DataColumn
        Private dcReddEseZFU As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("740_059")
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
    End Class
End Class

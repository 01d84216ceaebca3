Option Strict Off
Option Explicit On
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class ds740_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Private dt740_097 As _740_097DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim stSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (stSchema Is Nothing) Then
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(stSchema)))
            If Not (ds.Tables("740_097") Is Nothing) Then
                Me.Tables.Add(New _740_097DataTable(ds.Tables("740_097")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_097 = CType(MyBase.Tables("740_097"), _740_097DataTable)
        If Not Me.dt740_097 Is Nothing Then
            Me.dt740_097.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_097"
        Me.EnforceConstraints = True
        Me.dt740_097 = New _740_097DataTable
        MyBase.Tables.Add(Me.dt740_097)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each item As System.Data.DataTable In Me.Tables
            If Equals(item.GetType(), objtype) Then Return DirectCast(item, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_097() As _740_097DataTable
        Get
            Return Me.dt740_097
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_097 = CType(MyBase.Clone(), ds740_097)
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_097DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcTipo As System.Data.DataColumn
        Private dcKeyDescr As System.Data.DataColumn
        Private dcU1c2 As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcU1Des As System.Data.DataColumn
        Private dcU2 As System.Data.DataColumn
        Private dcCalU3 As System.Data.DataColumn
        Private dcU3 As System.Data.DataColumn
        Private dcU5DiCui As System.Data.DataColumn
        Private dcU5DiCui2 As System.Data.DataColumn
        Private dcU5DiCuiB2 As System.Data.DataColumn
        Private dcU5DiCuiC2 As System.Data.DataColumn
        Private dcU5DiCuiD2 As System.Data.DataColumn
        Private dcU5DiCuiE2 As System.Data.DataColumn
        Private dcU5DiCuiF2 As System.Data.DataColumn
        Private dcCalU5 As System.Data.DataColumn
        Private dcU5 As System.Data.DataColumn
        Private dcCalU6 As System.Data.DataColumn
        Private dcU6 As System.Data.DataColumn
        Private dcU6Prec As System.Data.DataColumn
        Private dcU7Rit As System.Data.DataColumn
        Private dcU7IvaPerAcc As System.Data.DataColumn
        Private dcU7IvaSal As System.Data.DataColumn
        Private dcU7IresAcc As System.Data.DataColumn
        Private dcU7IresSal As System.Data.DataColumn
        Private dcU7ImpSost As System.Data.DataColumn
        Private dcU7Irap As System.Data.DataColumn
        Private dcU7Prec As System.Data.DataColumn
        Private dcU8 As System.Data.DataColumn
        Private dcU8Prec As System.Data.DataColumn
        Private dcU9c1 As System.Data.DataColumn
        Private dcU9c3 As System.Data.DataColumn
        Private dcU9Prec As System.Data.DataColumn
        Private dcU10 As System.Data.DataColumn
        Private dcU10Prec As System.Data.DataColumn
        Private dcU11 As System.Data.DataColumn
        Private dcU11Prec As System.Data.DataColumn
        Private dcRettCredito As System.Data.DataColumn
        Private dcU12 As System.Data.DataColumn
        Private dcU12daF24 As System.Data.DataColumn
        Private dcS11DiCuiIres As System.Data.DataColumn
        Private dcU12NoF24 As System.Data.DataColumn
        Private dcNoTrasfF24 As System.Data.DataColumn
        Private dcU17DiCuic1 As System.Data.DataColumn
        Private dcU17DiCuic2 As System.Data.DataColumn
        Private dcU17DiCuic3 As System.Data.DataColumn
        Private dcU17DiCuic4 As System.Data.DataColumn
        Private dcU17DiCuic5 As System.Data.DataColumn
        Private dcU17DiCuic6 As System.Data.DataColumn
        Private dcU17DiCuic7 As System.Data.DataColumn
        Private dcU17DiCuic8 As System.Data.DataColumn
        Private dcU17DiCuic9 As System.Data.DataColumn
        Private dcU17DiCuic10 As System.Data.DataColumn
        Private dcU17DiCuic11 As System.Data.DataColumn
        Private dcS10_1_ResF24 As System.Data.DataColumn
        Private dcTrasfF24_1 As System.Data.DataColumn
        Private dcTrasfF24_2 As System.Data.DataColumn
        Private dcTrasfF24_3 As System.Data.DataColumn
        Private dcDiCuiRegIst As System.Data.DataColumn
        Private dcDiCui2007Aut As System.Data.DataColumn
        Private dcDiCui2007Ist As System.Data.DataColumn
        Private dcContrCO2_50 As System.Data.DataColumn
        Private dcContrCO2_95 As System.Data.DataColumn
        Private dcContrCO2_120 As System.Data.DataColumn
        Private dcCreA9I As System.Data.DataColumn
        Private dcCreA9II As System.Data.DataColumn
        Private dcCreA9III As System.Data.DataColumn
        Private dcCreA3I As System.Data.DataColumn
        Private dcCreA3II As System.Data.DataColumn
        Private dcCreA3III As System.Data.DataColumn
        Private dcAnnoPersAltQua As System.Data.DataColumn
        Private dcAnnoSosCos As System.Data.DataColumn
        Private dcTrasfF24_4 As System.Data.DataColumn
        Private dcAnnoPresIst As System.Data.DataColumn
        Private dcAnnoInv As System.Data.DataColumn
        Private dcCalCreA9I As System.Data.DataColumn
        Private dcCalCreA9II As System.Data.DataColumn
        Private dcCalCreA9III As System.Data.DataColumn
        Private dcCalCreA3I As System.Data.DataColumn
        Private dcCalCreA3II As System.Data.DataColumn
        Private dcCalCreA3III As System.Data.DataColumn
        Private dcAnnoCompC2 As System.Data.DataColumn
        Private dcTotCreCorrA3 As System.Data.DataColumn
        Private dcTotCrePrec As System.Data.DataColumn
        Private dcTrasfF24_5 As System.Data.DataColumn
        Private dcAnnoC As System.Data.DataColumn
        Private dcTrasfF24_6 As System.Data.DataColumn
        Private dcD150Euro As System.Data.DataColumn
        Private dcAnnoCosD1 As System.Data.DataColumn
        Private dcAnnoSpeC8 As System.Data.DataColumn
        Private dcAnnoSosSpe As System.Data.DataColumn
        Private dcTrasfF24_7 As System.Data.DataColumn
        Private dcAnnoInv62 As System.Data.DataColumn
        Private dcAnnoRicCreImpE9 As System.Data.DataColumn
        Private dcAnnoRifCreD8 As System.Data.DataColumn
        Private dcCredCedIntBancD As System.Data.DataColumn
        Private dcU12DiCuiArt1D3 As System.Data.DataColumn
        Private dcCredCedIntBancD3 As System.Data.DataColumn
        Private dcAnnoRifCreD3 As System.Data.DataColumn
        Private dcAnnoErogLib As System.Data.DataColumn
        Private dcPerIniUtCred As System.Data.DataColumn
        Private dcAnnoConcE4 As System.Data.DataColumn
        Private dcCreC7I As System.Data.DataColumn
        Private dcCreC7II As System.Data.DataColumn
        Private dcCreC7III As System.Data.DataColumn
        Private dcCalCreC7I As System.Data.DataColumn
        Private dcCalCreC7II As System.Data.DataColumn
        Private dcCalCreC7III As System.Data.DataColumn
        Private dcTrasfF24_8 As System.Data.DataColumn
        Private dcAnnoInvA9 As System.Data.DataColumn
        Private dcAnnoCosE3 As System.Data.DataColumn
        Private dcTotCreCorrF2 As System.Data.DataColumn
        Private dcTotCreCorrDiCuiF2 As System.Data.DataColumn
        Private dcCalCreF2I As System.Data.DataColumn
        Private dcCalCreF2II As System.Data.DataColumn
        Private dcCalCreF2III As System.Data.DataColumn
        Private dcCreF2I As System.Data.DataColumn
        Private dcCreF2II As System.Data.DataColumn
        Private dcCreF2III As System.Data.DataColumn
        Private dcTotCrePrecF2 As System.Data.DataColumn
        Private dcCredAnnCorrF21 As System.Data.DataColumn
        Private dcCredAnnCorrF22 As System.Data.DataColumn
        Private dcCredAnnCorrF23 As System.Data.DataColumn
        Private dcAnnoErogLibF2 As System.Data.DataColumn
        Private dcAnnoConcG6 As System.Data.DataColumn
        Private dcAnnoConcG1 As System.Data.DataColumn
        Private dcAnnoSosSpeF9 As System.Data.DataColumn
        Private dcTrasfF24_9 As System.Data.DataColumn
        Private dcAnnoH4 As System.Data.DataColumn
        Private dcRataIH4 As System.Data.DataColumn
        Private dcRataIIH4 As System.Data.DataColumn
        Private dcRataIIIH4 As System.Data.DataColumn
        Private dcRataIVH4 As System.Data.DataColumn
        Private dcRataVH4 As System.Data.DataColumn
        Private dcAnno3H As System.Data.DataColumn
        Private dcRataI3H As System.Data.DataColumn
        Private dcRataII3H As System.Data.DataColumn
        Private dcRataIII3H As System.Data.DataColumn
        Private dcRataIV3H As System.Data.DataColumn
        Private dcRataV3H As System.Data.DataColumn
        Private dcAnnoH8 As System.Data.DataColumn
        Private dcDiCuiCredH8 As System.Data.DataColumn
        Private dcDiCuiCredH9 As System.Data.DataColumn
        Private dcAnnoI1 As System.Data.DataColumn
        Private dcDiCuiCredI1 As System.Data.DataColumn
        Private dcDiCuiCredI6 As System.Data.DataColumn
        Private dcDiCuiCredI7 As System.Data.DataColumn
        Private dcAnnoI8 As System.Data.DataColumn
        Private dcTotCreCorrL1 As System.Data.DataColumn
        Private dcFlagRataITecnL1 As System.Data.DataColumn
        Private dcRataITecnL1 As System.Data.DataColumn
        Private dcFlagRataIITecnL1 As System.Data.DataColumn
        Private dcRataIITecnL1 As System.Data.DataColumn
        Private dcFlagRataIIITecnL1 As System.Data.DataColumn
        Private dcRataIIITecnL1 As System.Data.DataColumn
        Private dcAnnoL1 As System.Data.DataColumn
        Private dcNumRateL3 As System.Data.DataColumn
        Private dcRataIL3 As System.Data.DataColumn
        Private dcRataIIL3 As System.Data.DataColumn
        Private dcRataIIIL3 As System.Data.DataColumn
        Private dcAnnoL3 As System.Data.DataColumn
        Private dcU7LMAcc As System.Data.DataColumn
        Private dcU7LMSal As System.Data.DataColumn
        Private dcTrasfF24_10 As System.Data.DataColumn
        Private dcAnnoM2 As System.Data.DataColumn
        Private dcAnnoM4 As System.Data.DataColumn
        Private dcFlagRataIH4 As System.Data.DataColumn
        Private dcFlagRataIIH4 As System.Data.DataColumn
        Private dcFlagRataIIIH4 As System.Data.DataColumn
        Private dcFlagRataIVH4 As System.Data.DataColumn
        Private dcFlagRataVH4 As System.Data.DataColumn
        Private dcTotCreCorrH4 As System.Data.DataColumn
        Private dcFlagRataIL3 As System.Data.DataColumn
        Private dcFlagRataIIL3 As System.Data.DataColumn
        Private dcFlagRataIIIL3 As System.Data.DataColumn
        Private dcTotCreCorrL3 As System.Data.DataColumn
        Private dcFlagRataI3H As System.Data.DataColumn
        Private dcFlagRataII3H As System.Data.DataColumn
        Private dcFlagRataIII3H As System.Data.DataColumn
        Private dcTotCreCorr3H As System.Data.DataColumn
        Private dcDiCuiCredG6 As System.Data.DataColumn
        Private dcAnnoVendG6 As System.Data.DataColumn
        Private dcAnnoI9 As System.Data.DataColumn
        Private dcAnnoI2 As System.Data.DataColumn
        Private dcDatPresDichI2 As System.Data.DataColumn
        Private dcAnnoM5 As System.Data.DataColumn
        Private dcRataIM5 As System.Data.DataColumn
        Private dcRataIIM5 As System.Data.DataColumn
        Private dcRataIIIM5 As System.Data.DataColumn
        Private dcCredSpettL3 As System.Data.DataColumn
        Private dcAnnoPrecL3 As System.Data.DataColumn
        Private dcNumRate3L As System.Data.DataColumn
        Private dcRataI3L As System.Data.DataColumn
        Private dcRataII3L As System.Data.DataColumn
        Private dcRataIII3L As System.Data.DataColumn
        Private dcAnno3L As System.Data.DataColumn
        Private dcFlagRataI3L As System.Data.DataColumn
        Private dcFlagRataII3L As System.Data.DataColumn
        Private dcFlagRataIII3L As System.Data.DataColumn
        Private dcTotCreCorr3L As System.Data.DataColumn
        Private dcAnnoH3 As System.Data.DataColumn
        Private dcCreGenH3 As System.Data.DataColumn
        Private dcCreFebH3 As System.Data.DataColumn
        Private dcCreMarH3 As System.Data.DataColumn
        Private dcCreAprH3 As System.Data.DataColumn
        Private dcCreMagH3 As System.Data.DataColumn
        Private dcCreGiuH3 As System.Data.DataColumn
        Private dcCreLugH3 As System.Data.DataColumn
        Private dcCreAgoH3 As System.Data.DataColumn
        Private dcCreSetH3 As System.Data.DataColumn
        Private dcCreOttH3 As System.Data.DataColumn
        Private dcCreNovH3 As System.Data.DataColumn
        Private dcCreDicH3 As System.Data.DataColumn
        Private dcImpDaPDS As System.Data.DataColumn
        Private dcAnnoM9 As System.Data.DataColumn
        Private dcAnnoP8 As System.Data.DataColumn
        Private dcCreP8I As System.Data.DataColumn
        Private dcCreP8II As System.Data.DataColumn
        Private dcCreP8III As System.Data.DataColumn
        Private dcTrasfF24_11 As System.Data.DataColumn
        Private dcAnnoL7 As System.Data.DataColumn
        Private dcAnnoO4 As System.Data.DataColumn
        Private dcAnnoN3 As System.Data.DataColumn
        Private dcAnnoG8 As System.Data.DataColumn
        Private dcTrimSolRif23 As System.Data.DataColumn
        Private dcAnnoRicCre23 As System.Data.DataColumn
        Private dcPerIniUtCredS9 As System.Data.DataColumn
        Private dcAnnoS9 As System.Data.DataColumn
        Private dcDiCuiCredT2 As System.Data.DataColumn
        Private dcAnnoT2 As System.Data.DataColumn
        Private dcTotCreCorrC4 As System.Data.DataColumn
        Private dcTrasfF24_12 As System.Data.DataColumn
        Private dcAnnoN9 As System.Data.DataColumn
        Private dcRataIF6 As System.Data.DataColumn
        Private dcRataIIF6 As System.Data.DataColumn
        Private dcRataIIIF6 As System.Data.DataColumn
        Private dcFlagRataIF6 As System.Data.DataColumn
        Private dcFlagRataIIF6 As System.Data.DataColumn
        Private dcFlagRataIIIF6 As System.Data.DataColumn
        Private dcFiller01 As System.Data.DataColumn
        Private dcFiller02 As System.Data.DataColumn
        Private dcDatRicCom78 As System.Data.DataColumn
        Private dcAnnoN8 As System.Data.DataColumn
        Private dcAnnoEffEroLib As System.Data.DataColumn
        Private dcAnnoT6 As System.Data.DataColumn
        Private dcPerIniUtCredT6 As System.Data.DataColumn
        Private dcAnnoT8 As System.Data.DataColumn
        Private dcPerIniUtCredT8 As System.Data.DataColumn
        Private dcAnnoU2 As System.Data.DataColumn
        Private dcAnnoSosU5 As System.Data.DataColumn
        Private dcAnnoEffEroLibG5 As System.Data.DataColumn
        Private dcCalCreG5I As System.Data.DataColumn
        Private dcCreG5I As System.Data.DataColumn
        Private dcCalCreG5II As System.Data.DataColumn
        Private dcCreG5II As System.Data.DataColumn
        Private dcCalCreG5III As System.Data.DataColumn
        Private dcCreG5III As System.Data.DataColumn
        Private dcAnnoT1 As System.Data.DataColumn
        Private dcTrasfF24_13 As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_097")
            Me.InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

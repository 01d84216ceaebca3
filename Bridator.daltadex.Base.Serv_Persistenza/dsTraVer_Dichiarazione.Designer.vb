Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),
 Global.System.Diagnostics.DebuggerStepThrough()>
Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Private dtF24_001 As _F24_001DataTable
    Private dtF24_003 As _F24_003DataTable
    Private dtF24_005 As _F24_005DataTable
    Private dtF24_009 As _F24_009DataTable
    Private dtF24_014 As _F24_014DataTable
    Private dtF24_052 As _F24_052DataTable
    Private dtF24_088 As _F24_088DataTable
    Private dtF24_100 As _F24_100DataTable
    Private dtF24_070 As _F24_070DataTable

    Private drlF24_001F24_003 As DataRelation
    Private drlF24_001F24_005 As DataRelation
    Private drlF24_001F24_009 As DataRelation
    Private drlF24_001F24_014 As DataRelation
    Private drlF24_001F24_052 As DataRelation
    Private drlF24_001F24_088 As DataRelation

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("F24_001") Is Nothing) Then
                Me.Tables.Add(New _F24_001DataTable(ds.Tables("F24_001")))
            End If
            If (Not ds.Tables("F24_003") Is Nothing) Then
                Me.Tables.Add(New _F24_003DataTable(ds.Tables("F24_003")))
            End If
            If (Not ds.Tables("F24_005") Is Nothing) Then
                Me.Tables.Add(New _F24_005DataTable(ds.Tables("F24_005")))
            End If
            If (Not ds.Tables("F24_009") Is Nothing) Then
                Me.Tables.Add(New _F24_009DataTable(ds.Tables("F24_009")))
            End If
            If (Not ds.Tables("F24_014") Is Nothing) Then
                Me.Tables.Add(New _F24_014DataTable(ds.Tables("F24_014")))
            End If
            If (Not ds.Tables("F24_052") Is Nothing) Then
                Me.Tables.Add(New _F24_052DataTable(ds.Tables("F24_052")))
            End If
            If (Not ds.Tables("F24_088") Is Nothing) Then
                Me.Tables.Add(New _F24_088DataTable(ds.Tables("F24_088")))
            End If
            If (Not ds.Tables("F24_100") Is Nothing) Then
                Me.Tables.Add(New _F24_100DataTable(ds.Tables("F24_100")))
            End If
            If (Not ds.Tables("F24_070") Is Nothing) Then
                Me.Tables.Add(New _F24_070DataTable(ds.Tables("F24_070")))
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
        Me.dtF24_001 = CType(MyBase.Tables("F24_001"), _F24_001DataTable)
        If (Not Me.dtF24_001 Is Nothing) Then
            Me.dtF24_001.InitVars()
        End If
        Me.dtF24_003 = CType(MyBase.Tables("F24_003"), _F24_003DataTable)
        If (Not Me.dtF24_003 Is Nothing) Then
            Me.dtF24_003.InitVars()
        End If
        Me.dtF24_005 = CType(MyBase.Tables("F24_005"), _F24_005DataTable)
        If (Not Me.dtF24_005 Is Nothing) Then
            Me.dtF24_005.InitVars()
        End If
        Me.dtF24_009 = CType(MyBase.Tables("F24_009"), _F24_009DataTable)
        If (Not Me.dtF24_009 Is Nothing) Then
            Me.dtF24_009.InitVars()
        End If
        Me.dtF24_014 = CType(MyBase.Tables("F24_014"), _F24_014DataTable)
        If (Not Me.dtF24_014 Is Nothing) Then
            Me.dtF24_014.InitVars()
        End If
        Me.dtF24_052 = CType(MyBase.Tables("F24_052"), _F24_052DataTable)
        If (Not Me.dtF24_052 Is Nothing) Then
            Me.dtF24_052.InitVars()
        End If
        Me.dtF24_088 = CType(MyBase.Tables("F24_088"), _F24_088DataTable)
        If (Not Me.dtF24_088 Is Nothing) Then
            Me.dtF24_088.InitVars()
        End If
        Me.dtF24_100 = CType(MyBase.Tables("F24_100"), _F24_100DataTable)
        If (Not Me.dtF24_100 Is Nothing) Then
            Me.dtF24_100.InitVars()
        End If
        Me.dtF24_070 = CType(MyBase.Tables("F24_070"), _F24_070DataTable)
        If (Not Me.dtF24_070 Is Nothing) Then
            Me.dtF24_070.InitVars()
        End If
        Me.drlF24_001F24_003 = Me.Relations("F24_001F24_003")
        Me.drlF24_001F24_005 = Me.Relations("F24_001F24_005")
        Me.drlF24_001F24_009 = Me.Relations("F24_001F24_009")
        Me.drlF24_001F24_014 = Me.Relations("F24_001F24_014")
        Me.drlF24_001F24_052 = Me.Relations("F24_001F24_052")
        Me.drlF24_001F24_088 = Me.Relations("F24_001F24_088")
    End Sub

    'Deve avere una InitClass() privata che viene utilizzata
    'per la programmazione apposita
    Private Sub InitClass()
        Dim fkc As ForeignKeyConstraint
        Me.DataSetName = "dsTraVer_Dichiarazione"
        Me.EnforceConstraints = True

        Me.dtF24_001 = New _F24_001DataTable()
        MyBase.Tables.Add(Me.dtF24_001)

        Me.dtF24_003 = New _F24_003DataTable()
        MyBase.Tables.Add(Me.dtF24_003)

        Me.dtF24_005 = New _F24_005DataTable()
        MyBase.Tables.Add(Me.dtF24_005)

        Me.dtF24_009 = New _F24_009DataTable()
        MyBase.Tables.Add(Me.dtF24_009)

        Me.dtF24_014 = New _F24_014DataTable()
        MyBase.Tables.Add(Me.dtF24_014)

        Me.dtF24_052 = New _F24_052DataTable()
        MyBase.Tables.Add(Me.dtF24_052)

        Me.dtF24_088 = New _F24_088DataTable()
        MyBase.Tables.Add(Me.dtF24_088)

        Me.dtF24_100 = New _F24_100DataTable()
        MyBase.Tables.Add(Me.dtF24_100)

        Me.dtF24_070 = New _F24_070DataTable()
        MyBase.Tables.Add(Me.dtF24_070)

        fkc = New ForeignKeyConstraint("F24_001F24_003", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_003.ChiavePadreColumn, Me.dtF24_003.Sys_NumArcColumn, Me.dtF24_003.Sys_StoricoColumn})
        Me.dtF24_003.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        Me.drlF24_001F24_003 = New DataRelation("F24_001F24_003", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_003.ChiavePadreColumn, Me.dtF24_003.Sys_NumArcColumn, Me.dtF24_003.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_003)

        fkc = New ForeignKeyConstraint("F24_001F24_005", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_005.ChiavePadreColumn, Me.dtF24_005.Sys_NumArcColumn, Me.dtF24_005.Sys_StoricoColumn})
        Me.dtF24_005.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        Me.drlF24_001F24_005 = New DataRelation("F24_001F24_005", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_005.ChiavePadreColumn, Me.dtF24_005.Sys_NumArcColumn, Me.dtF24_005.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_005)

        fkc = New ForeignKeyConstraint("F24_001F24_009", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_009.ChiavePadreColumn, Me.dtF24_009.Sys_NumArcColumn, Me.dtF24_009.Sys_StoricoColumn})
        Me.dtF24_009.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        Me.drlF24_001F24_009 = New DataRelation("F24_001F24_009", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_009.ChiavePadreColumn, Me.dtF24_009.Sys_NumArcColumn, Me.dtF24_009.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_009)

        fkc = New ForeignKeyConstraint("F24_001F24_014", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_014.ChiavePadreColumn, Me.dtF24_014.Sys_NumArcColumn, Me.dtF24_014.Sys_StoricoColumn})
        Me.dtF24_014.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        Me.drlF24_001F24_014 = New DataRelation("F24_001F24_014", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_014.ChiavePadreColumn, Me.dtF24_014.Sys_NumArcColumn, Me.dtF24_014.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_014)

        fkc = New ForeignKeyConstraint("F24_001F24_052", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_052.ChiavePadreColumn, Me.dtF24_052.Sys_NumArcColumn, Me.dtF24_052.Sys_StoricoColumn})
        Me.dtF24_052.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        Me.drlF24_001F24_052 = New DataRelation("F24_001F24_052", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_052.ChiavePadreColumn, Me.dtF24_052.Sys_NumArcColumn, Me.dtF24_052.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_052)

        fkc = New ForeignKeyConstraint("F24_001F24_088", New DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New DataColumn() {Me.dtF24_088.ChiavePadreColumn, Me.dtF24_088.Sys_NumArcColumn, Me.dtF24_088.Sys_StoricoColumn})
        Me.dtF24_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlF24_001F24_088 = New System.Data.DataRelation("F24_001F24_088", New System.Data.DataColumn() {Me.dtF24_001.KeyDicColumn, Me.dtF24_001.Sys_NumArcColumn, Me.dtF24_001.Sys_StoricoColumn}, New System.Data.DataColumn() {Me.dtF24_088.ChiavePadreColumn, Me.dtF24_088.Sys_NumArcColumn, Me.dtF24_088.Sys_StoricoColumn})
        Me.Relations.Add(Me.drlF24_001F24_088)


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
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _F24_001() As _F24_001DataTable
        Get
            Return Me.dtF24_001
        End Get
    End Property

    Public ReadOnly Property _F24_003() As _F24_003DataTable
        Get
            Return Me.dtF24_003
        End Get
    End Property

    Public ReadOnly Property _F24_005() As _F24_005DataTable
        Get
            Return Me.dtF24_005
        End Get
    End Property

    Public ReadOnly Property _F24_009() As _F24_009DataTable
        Get
            Return Me.dtF24_009
        End Get
    End Property

    Public ReadOnly Property _F24_014() As _F24_014DataTable
        Get
            Return Me.dtF24_014
        End Get
    End Property

    Public ReadOnly Property _F24_052() As _F24_052DataTable
        Get
            Return Me.dtF24_052
        End Get
    End Property

    Public ReadOnly Property _F24_088() As _F24_088DataTable
        Get
            Return Me.dtF24_088
        End Get
    End Property

    Public ReadOnly Property _F24_100() As _F24_100DataTable
        Get
            Return Me.dtF24_100
        End Get
    End Property

    Public ReadOnly Property _F24_070() As _F24_070DataTable
        Get
            Return Me.dtF24_070
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsTraVer_Dichiarazione = CType(MyBase.Clone(), dsTraVer_Dichiarazione)
        cln.InitVars()
        Return cln
    End Function


    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _F24_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOldOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcModello As DataColumn
        Private dcTipo As DataColumn
        Private dcCodFis As DataColumn
        Private dcParIva As DataColumn
        Private dcCodAnag As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcDatNas As DataColumn
        Private dcSesso As DataColumn
        Private dcCodComNas As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcRagSoc As DataColumn
        Private dcNatura As DataColumn
        Private dcIndFis As DataColumn
        Private dcCapFis As DataColumn
        Private dcCodComFis As DataColumn
        Private dcComFis As DataColumn
        Private dcProFis As DataColumn
        Private dcIndLeg As DataColumn
        Private dcCapLeg As DataColumn
        Private dcCodComLeg As DataColumn
        Private dcComLeg As DataColumn
        Private dcProLeg As DataColumn
        Private dcPreTel As DataColumn
        Private dcNumTel As DataColumn
        Private dcFiller02 As DataColumn
        Private dcAnnImpNoSol As DataColumn
        Private dcEMail As DataColumn
        Private dcFILLER00 As DataColumn
        Private dcCodFisDic As DataColumn
        Private dcCaricaDic As DataColumn
        Private dcCognomeDic As DataColumn
        Private dcNomeDic As DataColumn
        Private dcDatNasDic As DataColumn
        Private dcSessoDic As DataColumn
        Private dcCodComNasDic As DataColumn
        Private dcComNasDic As DataColumn
        Private dcProNasDic As DataColumn
        Private dcIndResDic As DataColumn
        Private dcCapResDic As DataColumn
        Private dcCodComResDic As DataColumn
        Private dcComResDic As DataColumn
        Private dcProResDic As DataColumn
        Private dcPresenta As DataColumn
        Private dcCodCAF As DataColumn
        Private dcRifConv As DataColumn
        Private dcCodFisSocDic As DataColumn
        Private dcNonInviareMail As DataColumn
        Private dcMailInviataTelem As DataColumn
        Private dcMailInviataAnnIva As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFILLER01 As DataColumn
        Private dcPreTelCom As DataColumn
        Private dcNumTelCom As DataColumn
        Private dcPreFaxCom As DataColumn
        Private dcNumFaxCom As DataColumn
        Private dcPreTelComIva As DataColumn
        Private dcNumTelComIva As DataColumn
        Private dcNatGiu As DataColumn
        Private dcCodAnaDic As DataColumn
        Private dcDatVarCarDic As DataColumn
        Private dcDatVarAnaDic As DataColumn
        Private dcCodEst As DataColumn
        Private dcDesEst As DataColumn
        Private dcNumIdIva As DataColumn
        Private dcFiller06 As DataColumn
        Private dcOraVarCarDic As DataColumn
        Private dcOraVarAnaDic As DataColumn
        Private dcFiller07 As DataColumn
        Private dcOraVar As DataColumn
        Private dcCodif As DataColumn
        Private dcDesAt As DataColumn
        Private dcFiller03 As DataColumn
        Private dcTraErrorDCam As DataColumn
        Private dcDataRifDCam As DataColumn
        Private dcNumVerDCam As DataColumn
        Private dcMaggDCam As DataColumn
        Private dcDataRifDCamN As DataColumn
        Private dcNumVerDCamN As DataColumn
        Private dcMaggDCamN As DataColumn
        Private dcVarDCam As DataColumn
        Private dcTraErrorIVS1 As DataColumn
        Private dcDataRifIVS1 As DataColumn
        Private dcNumVerIVS1 As DataColumn
        Private dcDataRifIVS1N As DataColumn
        Private dcNumVerIVS1N As DataColumn
        Private dcVarIVS1 As DataColumn
        Private dcTraErrorIVS2 As DataColumn
        Private dcDataRifIVS2 As DataColumn
        Private dcNumVerIVS2 As DataColumn
        Private dcDataRifIVS2N As DataColumn
        Private dcNumVerIVS2N As DataColumn
        Private dcVarIVS2 As DataColumn
        Private dcTraErrorIVS3 As DataColumn
        Private dcDataRifIVS3 As DataColumn
        Private dcNumVerIVS3 As DataColumn
        Private dcDataRifIVS3N As DataColumn
        Private dcNumVerIVS3N As DataColumn
        Private dcVarIVS3 As DataColumn
        Private dcTraErrorIVS4 As DataColumn
        Private dcDataRifIVS4 As DataColumn
        Private dcNumVerIVS4 As DataColumn
        Private dcDataRifIVS4N As DataColumn
        Private dcNumVerIVS4N As DataColumn
        Private dcVarIVS4 As DataColumn
        Private dcDatVarAccIci9 As DataColumn
        Private dcOraVarAccIci9 As DataColumn
        Private dcDatVarSalIci9 As DataColumn
        Private dcOraVarSalIci9 As DataColumn
        Private dcDatVarIrap1 As DataColumn
        Private dcOraVarIrap1 As DataColumn
        Private dcDatVarIrap2 As DataColumn
        Private dcOraVarIrap2 As DataColumn
        Private dcDatVarDCam As DataColumn
        Private dcOraVarDCam As DataColumn
        Private dcDatVarIvaPar As DataColumn
        Private dcOraVarIvaPar As DataColumn
        Private dcDatVarIVS As DataColumn
        Private dcOraVarIVS As DataColumn
        Private dcPeriodoOld As DataColumn
        Private dcDatRif1 As DataColumn
        Private dcNumRif1 As DataColumn
        Private dcDatRif2 As DataColumn
        Private dcNumRif2 As DataColumn
        Private dcDatRif3 As DataColumn
        Private dcNumRif3 As DataColumn
        Private dcDatRif4 As DataColumn
        Private dcNumRif4 As DataColumn
        Private dcCodFisCoob As DataColumn
        Private dcCodIdCood As DataColumn
        Private dcTipoDich As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcReddIrap As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcTipoDichSemp770 As DataColumn
        Private dcCorrIntParz770 As DataColumn
        Private dcTipoDichIrap As DataColumn
        Private dcTipoDichCNM As DataColumn
        Private dcImpDal As DataColumn
        Private dcImpAl As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPrgTipoDichCNM As DataColumn
        Private dcCodAnaSocDic As DataColumn
        Private dcDenSocDic As DataColumn
        Private dcIndFisDic As DataColumn
        Private dcCapFisDic As DataColumn
        Private dcCodComFisDic As DataColumn
        Private dcComFisDic As DataColumn
        Private dcProFisDic As DataColumn
        Private dcIndLegDic As DataColumn
        Private dcCapLegDic As DataColumn
        Private dcCodComLegDic As DataColumn
        Private dcComLegDic As DataColumn
        Private dcProLegDic As DataColumn
        Private dcCapSociale As DataColumn
        Private dcVariazioneCodFis As DataColumn
        Private dcPeriodo As DataColumn
        Private dcBolliPeriodo As DataColumn
        Private dcFiller08 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcStatoOTPF24IncPag As DataColumn
        Private dcStatoOTPF24RevInc As DataColumn
        Private dcStatoOTPF24SommeIscr As DataColumn
        Private dcStatoOTPF24ElideInPa As DataColumn
        Private dcStatoOTPF24ElideReIn As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Storico As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcTelefono As DataColumn
        Private dcTelefonoComIva As DataColumn
        Private dcTelefonoCom As DataColumn
        Private dcFaxCom As DataColumn
        Private dcNumIns_PF As DataColumn
        Private dcStatoLav As DataColumn
        Private dcPaceFiscale As DataColumn

        Friend Sub New()
            MyBase.New("F24_001")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

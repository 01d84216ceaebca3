' Typed DataSet that holds one table named "740_019", reached through the _740_019 property and
' cached in the dt740_019 field. A new instance builds that table in InitClass. An instance
' deserialized through remoting rebuilds the table from the XML schema string stored under
' "XmlSchema", then calls InitVars to point the field at it. Clone also calls InitVars, so the
' field refers to the table inside the same DataSet instance. The nested _740_019DataTable
' declares the column fields, and both of its constructors set the same five base-class
' properties.
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the one table. InitClass sets it to a new table and InitVars looks it up
    ''' by name, so it is Nothing when a deserialized schema had no table called "740_019".
    ''' </summary>
    Private dt740_019 As _740_019DataTable

#Region "Class Constructors"
    Public Sub New()
        MyBase.New()
        ' Every instance made with this constructor ends with the typed table already in Tables
        ' and the field pointing at it.
        InitClass()
    End Sub

    'Gestione della serializzazione Remoting
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The stored schema string chooses the path below: if it is present, the table layout is
        ' rebuilt from it; if it is Nothing, a default empty table is built. GetValue throws a
        ' SerializationException if the "XmlSchema" entry is absent.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ' Only the schema is read into the scratch DataSet, so it has tables, columns and
            ' constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_019") Is Nothing Then
                ' The typed table is added first, under the same name, so that Merge fills this
                ' instance. Without it, Merge would add a plain DataTable, and the CType in
                ' InitVars would then fail.
                Me.Tables.Add(New _740_019DataTable(ds.Tables("740_019")))
            End If
            ' Name and constraint checking come from the serialized schema rather than the
            ' defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the missing columns and constraints into the table
            ' with the matching name. The source has no rows, so only schema comes across, and
            ' preserveChanges False has no rows to act on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must come after Merge, because the field is read back from Tables only once the
            ' typed table is in place and filled out.
            InitVars()
        Else
            InitClass()
        End If
        ' Called on both branches, and only after the table has been set up.
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' Lookup is by the literal table name, so renaming the table in InitClass or the schema
        ' without changing this string leaves the field Nothing.
        dt740_019 = CType(Me.Tables("740_019"), _740_019DataTable)
        ' The table's own InitVars runs only when the table exists, so a dataset without it keeps
        ' a Nothing field and raises no error here.
        If Not dt740_019 Is Nothing Then
            dt740_019.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_019"
        ' A new dataset always enforces constraints; the deserialized one takes this flag from its
        ' schema instead.
        Me.EnforceConstraints = True

        ' Adding the table and setting the field in one place means the property and Tables agree
        ' from the start.
        dt740_019 = New _740_019DataTable()
        Me.Tables.Add(dt740_019)
    End Sub
#End Region

#Region "TableBase totali del dataset"

    ''' <summary>
    ''' Returning False keeps the Tables property out of designer serialization, since the table is
    ''' created in code rather than persisted.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations: none are persisted, and none are created by the shown code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables in order and returns the first table whose runtime type is exactly objtype. For
    ''' example, GetType(_740_019DataTable) returns the one table, while GetType(DataTableBase)
    ''' returns Nothing because the comparison does not accept subclasses.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Table As DataTable
        For Each Table In Me.Tables
            ' Object.Equals on Type instances tests exact identity, so a Nothing objtype never
            ' matches and the loop ends without a result.
            If System.Object.Equals(Table.GetType(), objtype) = True Then
                ' The cast throws InvalidCastException if objtype names a table type that does not
                ' derive from DataTableBase.
                Return CType(Table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' Reached when Tables is empty or no table has that exact type; callers must handle
        ' Nothing.
        Return Nothing
    End Function

#End Region

#Region "TableBase shortcut x accesso alle tabelle"
    Public ReadOnly Property _740_019() As _740_019DataTable
        Get
            ' Can be Nothing after deserialization from a schema without a "740_019" table.
            Return dt740_019
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet
        ' The base Clone returns a new instance of this same type, which is why the CType to
        ' ds740_019 succeeds.
        Dim cln As ds740_019 = CType(MyBase.Clone, ds740_019)
        ' Re-reads the field from the clone's own Tables, so _740_019 on the clone returns the
        ' clone's table.
        cln.InitVars()
        Return cln
    End Function

    '**************************************************
    'TableBase: 740_019
    '**************************************************
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_019DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        'colonne del datatable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDicOrig As DataColumn
        Private dcCalc_X As DataColumn
        Private dcDatPre As DataColumn
        Private dcDataVer As DataColumn
        Private dcNumVer As DataColumn
        Private dcContrPrevRavv As DataColumn
        Private dcIrpef As DataColumn
        Private dcAddReg As DataColumn
        Private dcAddCom As DataColumn
        Private dcAddComRV17 As DataColumn
        Private dcAcc1Irpef As DataColumn
        Private dcSostB11 As DataColumn
        Private dcSostRC As DataColumn
        Private dcIAccDaVers As DataColumn
        Private dcIvsReddMin As DataColumn
        Private dcIvsReddMinCol As DataColumn
        Private dcSaldIvs As DataColumn
        Private dcIRatIvs As DataColumn
        Private dcSaldIvsC As DataColumn
        Private dcIRatIvsC As DataColumn
        Private dcSaldCon As DataColumn
        Private dcIRatCon As DataColumn
        Private dcSostLM46 As DataColumn
        Private dcSostM12 As DataColumn
        Private dcSostM13 As DataColumn
        Private dcSostM16 As DataColumn
        Private dcSostM18 As DataColumn
        Private dcSostM24 As DataColumn
        Private dcSostM25 As DataColumn
        Private dcSostT10 As DataColumn
        Private dcSostT29 As DataColumn
        Private dcSostQ5 As DataColumn
        Private dcSostQ14 As DataColumn
        Private dcSostQ19 As DataColumn
        Private dcPlusvTR5 As DataColumn
        Private dcIAccRM_VIII As DataColumn
        Private dcAcc20_RM As DataColumn
        Private dcAcc20_TR As DataColumn
        Private dcAcc20 As DataColumn
        Private dcImpostaM As DataColumn
        Private dcImpAddM29 As DataColumn
        Private dcImpM30 As DataColumn
        Private dcSostW6 As DataColumn
        Private dcSostW6_IAcc As DataColumn
        Private dcSostW7 As DataColumn
        Private dcSostW7_IAcc As DataColumn
        Private dcDirCamPrinc As DataColumn
        Private dcDirCamUniLoc As DataColumn
        Private dcDirCamTot As DataColumn
        Private dcIvaISAE As DataColumn
        Private dcIvaISAF As DataColumn
        Private dcIvaISAG As DataColumn
        Private dcIvaISA As DataColumn
        Private dcSostQ49_Sal As DataColumn
        Private dcSostQ49_IAcc As DataColumn
        Private dcIAccContrMin As DataColumn
        Private dcTotSaldo As DataColumn
        Private dcAcc2Irpef As DataColumn
        Private dcAcc2RatIvs As DataColumn
        Private dcAcc2RatIvsC As DataColumn
        Private dcAcc2RatCon As DataColumn
        Private dcIIAccRM_VIII As DataColumn
        Private dcIIAccRW6 As DataColumn
        Private dcIIAccRW7 As DataColumn
        Private dcIIAccTassaEtica As DataColumn
        Private dcIIAccContrMin As DataColumn
        Private dcIIAccDaVers As DataColumn
        Private dcTotIIAcc As DataColumn
        Private dcDirCamVersSede As DataColumn
        Private dcI_Irpef As DataColumn
        Private dcI_AddReg As DataColumn
        Private dcI_AddCom As DataColumn
        Private dcI_AddComRV17 As DataColumn
        Private dcI_Acc1Irpef As DataColumn
        Private dcI_SostB11 As DataColumn
        Private dcI_SostRC As DataColumn
        Private dcI_IAccDaVers As DataColumn
        Private dcI_IvsReddMin As DataColumn
        Private dcI_IvsReddMinCol As DataColumn
        Private dcI_SaldIvs As DataColumn
        Private dcI_IRatIvs As DataColumn
        Private dcI_SaldIvsC As DataColumn
        Private dcI_IRatIvsC As DataColumn
        Private dcI_SaldCon As DataColumn
        Private dcI_IRatCon As DataColumn
        Private dcI_SostLM46 As DataColumn
        Private dcI_SostM12 As DataColumn
        Private dcI_SostM13 As DataColumn
        Private dcI_SostM16 As DataColumn
        Private dcI_SostM18 As DataColumn
        Private dcI_SostM24 As DataColumn
        Private dcI_SostM25 As DataColumn
        Private dcI_SostT10 As DataColumn
        Private dcI_SostT29 As DataColumn
        Private dcI_SostQ5 As DataColumn
        Private dcI_SostQ14 As DataColumn
        Private dcI_SostQ19 As DataColumn
        Private dcI_PlusvTR5 As DataColumn
        Private dcI_IAccRM_VIII As DataColumn
        Private dcI_Acc20_RM As DataColumn
        Private dcI_Acc20_TR As DataColumn
        Private dcI_Acc20 As DataColumn
        Private dcI_ImpostaM As DataColumn
        Private dcI_ImpAddM29 As DataColumn
        Private dcI_ImpM30 As DataColumn
        Private dcI_SostW6 As DataColumn
        Private dcI_SostW6_IAcc As DataColumn
        Private dcI_SostW7 As DataColumn
        Private dcI_SostW7_IAcc As DataColumn
        Private dcI_DirCamPrinc As DataColumn
        Private dcI_DirCamUniLoc As DataColumn
        Private dcI_DirCamTot As DataColumn
        Private dcI_IvaISAE As DataColumn
        Private dcI_IvaISAF As DataColumn
        Private dcI_IvaISAG As DataColumn
        Private dcI_IvaISA As DataColumn
        Private dcI_SostQ49_Sal As DataColumn
        Private dcI_SostQ49_IAcc As DataColumn
        Private dcI_IAccContrMin As DataColumn
        Private dcI_TotSaldo As DataColumn
        Private dcI_Acc2Irpef As DataColumn
        Private dcI_Acc2RatIvs As DataColumn
        Private dcI_Acc2RatIvsC As DataColumn
        Private dcI_Acc2RatCon As DataColumn
        Private dcI_IIAccRM_VIII As DataColumn
        Private dcI_IIAccRW6 As DataColumn
        Private dcI_IIAccRW7 As DataColumn
        Private dcI_IIAccTassaEtica As DataColumn
        Private dcI_IIAccContrMin As DataColumn
        Private dcI_IIAccDaVers As DataColumn
        Private dcI_TotIIAcc As DataColumn
        Private dcI_DirCamVersSede As DataColumn
        Private dcIrpef_Comp As DataColumn
        Private dcAddReg_Comp As DataColumn
        Private dcAddCom_Comp As DataColumn
        Private dcSostB11_Comp As DataColumn
        Private dcC_Comp As DataColumn
        Private dcCapEstM_Comp As DataColumn
        Private dcRivalTFRM_Comp As DataColumn
        Private dcAccTasSepM_Comp As DataColumn
        Private dcImpValFisM_Comp As DataColumn
        Private dcAddBonusM_Comp As DataColumn
        Private dcMSez8_Comp As DataColumn
        Private dcMSez11_Comp As DataColumn
        Private dcImpNolRM_Comp As DataColumn
        Private dcT_Comp As DataColumn
        Private dcRW7_Comp As DataColumn
        Private dcRW6_Comp As DataColumn
        Private dcLM_Comp As DataColumn
        Private dcQSez4_Comp As DataColumn
        Private dcQSez3_Comp As DataColumn
        Private dcEtica_Comp As DataColumn
        Private dcQSez22_Comp As DataColumn
        Private dcEccIva_Comp As DataColumn
        Private dcEccCotrPre_Trib As DataColumn
        Private dcEccCotrPre_Comp As DataColumn
        Private dcEccT_Comp As DataColumn
        Private dcI_Irpef_Comp As DataColumn
        Private dcI_AddReg_Comp As DataColumn
        Private dcI_AddCom_Comp As DataColumn
        Private dcI_SostB11_Comp As DataColumn
        Private dcI_C_Comp As DataColumn
        Private dcI_CapEstM_Comp As DataColumn
        Private dcI_RivalTFRM_Comp As DataColumn
        Private dcI_AccTasSepM_Comp As DataColumn
        Private dcI_ImpValFisM_Comp As DataColumn
        Private dcI_AddBonusM_Comp As DataColumn
        Private dcI_MSez8_Comp As DataColumn
        Private dcI_MSez11_Comp As DataColumn
        Private dcI_ImpNolRM_Comp As DataColumn
        Private dcI_T_Comp As DataColumn
        Private dcI_RW7_Comp As DataColumn
        Private dcI_RW6_Comp As DataColumn
        Private dcI_LM_Comp As DataColumn
        Private dcI_QSez4_Comp As DataColumn
        Private dcI_QSez3_Comp As DataColumn
        Private dcI_Etica_Comp As DataColumn
        Private dcI_QSez22_Comp As DataColumn
        Private dcI_EccIva_Comp As DataColumn
        Private dcI_EccCotrPre_Trib As DataColumn
        Private dcI_EccCotrPre_Comp As DataColumn
        Private dcI_EccT_Comp As DataColumn
        Private dcSostM_SezXVII As DataColumn
        Private dcSostM_SezXVII_IAcc As DataColumn
        Private dcSostM_SezXVIII As DataColumn
        Private dcSostM_SezXVII_IIAcc As DataColumn
        Private dcMSez17_Comp As DataColumn
        Private dcI_SostM_SezXVII As DataColumn
        Private dcI_SostM_SezXVII_IAcc As DataColumn
        Private dcI_SostM_SezXVIII As DataColumn
        Private dcI_SostM_SezXVII_IIAc As DataColumn
        Private dcI_MSez17_Comp As DataColumn
        Private dcSostT105_2 As DataColumn
        Private dcI_SostT105_2 As DataColumn
        Private dcSostMX_Nov As DataColumn
        Private dcI_SostMX_Nov As DataColumn
        Private dcSostRC16 As DataColumn
        Private dcContrLavAutSport As DataColumn
        Private dcIRatConRifSpo As DataColumn
        Private dcSostLM46c2 As DataColumn
        Private dcSostT39 As DataColumn
        Private dcSostT107_2 As DataColumn
        Private dcSostW8 As DataColumn
        Private dcSostW8_IAcc As DataColumn
        Private dcSostQ82 As DataColumn
        Private dcSostQ98 As DataColumn
        Private dcImpSosAdegIni As DataColumn
        Private dcImpAdegIniIrpef_I As DataColumn
        Private dcImpAdegIniOmesse_I As DataColumn
        Private dcAcc2RatConRifSpo As DataColumn
        Private dcIIAccRW8 As DataColumn
        Private dcIIAccImpSosAdegIni As DataColumn
        Private dcImpAdegIniIrpef_II As DataColumn
        Private dcImpAdegIniOmesse_II As DataColumn
        Private dcRC16_Comp As DataColumn
        Private dcI_SostRC16 As DataColumn
        Private dcI_ContrLavAutSport As DataColumn
        Private dcI_IRatConRifSpo As DataColumn
        Private dcI_SostLM46c2 As DataColumn
        Private dcI_SostT39 As DataColumn
        Private dcI_SostT107_2 As DataColumn
        Private dcI_SostW8 As DataColumn
        Private dcI_SostW8_IAcc As DataColumn
        Private dcI_SostQ82 As DataColumn
        Private dcI_SostQ98 As DataColumn
        Private dcI_ImpSosAdegIni As DataColumn
        Private dcI_ImpAdegIniIrpef_I As DataColumn
        Private dcI_ImpAdegIniOmesse_I As DataColumn
        Private dcI_Acc2RatConRifSpo As DataColumn
        Private dcI_IIAccRW8 As DataColumn
        Private dcI_IIAccImpSosAdegIni As DataColumn
        Private dcI_ImpAdegIniIrpef_II As DataColumn
        Private dcI_ImpAdegIniOmesseII As DataColumn
        Private dcI_RC16_Comp As DataColumn
        Private dcMaggIrpefCPB As DataColumn
        Private dcMaggAccImpSostCPB As DataColumn
        Private dcI_MaggIrpefCPB As DataColumn
        Private dcI_MaggAccImpSostCPB As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' The name given here is the one that the outer InitVars and the deserialization path
            ' look up.
            MyBase.New("740_019")

            InitClass()
            ' These five assignments are repeated in the other constructor with the same values; a
            ' change to one set needs the same change to the other.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the given table is used; its columns, rows and constraints are not
            ' copied here. The deserialization path relies on the following Merge to bring the
            ' schema into this table.
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

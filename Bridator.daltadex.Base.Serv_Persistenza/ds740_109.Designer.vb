<Global.System.Serializable(), Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_109 As _740_109DataTable
    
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
            If (Not (ds.Tables("740_109")) Is Nothing) Then
                MyBase.Tables.Add(New _740_109DataTable(ds.Tables("740_109")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_109 = CType(MyBase.Tables("740_109"),_740_109DataTable)
        If (Not (Me.dt740_109) Is Nothing) Then
            Me.dt740_109.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_109"
        MyBase.EnforceConstraints = true
        Me.dt740_109 = New _740_109DataTable
        MyBase.Tables.Add(Me.dt740_109)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property [_740_109]() As _740_109DataTable
        Get
            Return Me.dt740_109
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_109 = CType(MyBase.Clone,ds740_109)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_109DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcCalc_T As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcT1 As Global.System.Data.DataColumn
        
        Private dcT1c2 As Global.System.Data.DataColumn
        
        Private dcT2CostoRid As Global.System.Data.DataColumn
        
        Private dcT2CostoAff As Global.System.Data.DataColumn
        
        Private dcT2c3 As Global.System.Data.DataColumn
        
        Private dcT2c4 As Global.System.Data.DataColumn
        
        Private dcT2TotCorr As Global.System.Data.DataColumn
        
        Private dcT2TotPlus As Global.System.Data.DataColumn
        
        Private dcT2TotMin As Global.System.Data.DataColumn
        
        Private dcNumModT2 As Global.System.Data.DataColumn
        
        Private dcT3SezICalc As Global.System.Data.DataColumn
        
        Private dcT3SezI As Global.System.Data.DataColumn
        
        Private dcT3SezIICalc As Global.System.Data.DataColumn
        
        Private dcT3SezII As Global.System.Data.DataColumn
        
        Private dcT3 As Global.System.Data.DataColumn
        
        Private dcT4DiCui As Global.System.Data.DataColumn
        
        Private dcT4 As Global.System.Data.DataColumn
        
        Private dcT5 As Global.System.Data.DataColumn
        
        Private dcT6 As Global.System.Data.DataColumn
        
        Private dcT11c1 As Global.System.Data.DataColumn
        
        Private dcT11c2 As Global.System.Data.DataColumn
        
        Private dcT12CostoAff As Global.System.Data.DataColumn
        
        Private dcT12Bar As Global.System.Data.DataColumn
        
        Private dcT12c3 As Global.System.Data.DataColumn
        
        Private dcT12c4 As Global.System.Data.DataColumn
        
        Private dcT12TotCorr As Global.System.Data.DataColumn
        
        Private dcT12TotPlus As Global.System.Data.DataColumn
        
        Private dcT12TotMin As Global.System.Data.DataColumn
        
        Private dcNumModT12 As Global.System.Data.DataColumn
        
        Private dcT13SezICalc As Global.System.Data.DataColumn
        
        Private dcT13SezI As Global.System.Data.DataColumn
        
        Private dcT13SezIICalc As Global.System.Data.DataColumn
        
        Private dcT13SezII As Global.System.Data.DataColumn
        
        Private dcT13 As Global.System.Data.DataColumn
        
        Private dcT14DiCui As Global.System.Data.DataColumn
        
        Private dcT14 As Global.System.Data.DataColumn
        
        Private dcT15 As Global.System.Data.DataColumn
        
        Private dcT16 As Global.System.Data.DataColumn
        
        Private dcT21c1 As Global.System.Data.DataColumn
        
        Private dcT21c2 As Global.System.Data.DataColumn
        
        Private dcT22c1 As Global.System.Data.DataColumn
        
        Private dcT22c2 As Global.System.Data.DataColumn
        
        Private dcT22TotCorr As Global.System.Data.DataColumn
        
        Private dcT22TotPlus As Global.System.Data.DataColumn
        
        Private dcNumModT22 As Global.System.Data.DataColumn
        
        Private dcT23Calc As Global.System.Data.DataColumn
        
        Private dcT23c1 As Global.System.Data.DataColumn
        
        Private dcT23c2 As Global.System.Data.DataColumn
        
        Private dcT24c1 As Global.System.Data.DataColumn
        
        Private dcT24c2 As Global.System.Data.DataColumn
        
        Private dcT25c1 As Global.System.Data.DataColumn
        
        Private dcT25c2 As Global.System.Data.DataColumn
        
        Private dcT25TotCorr As Global.System.Data.DataColumn
        
        Private dcT25TotPlus As Global.System.Data.DataColumn
        
        Private dcNumModT25 As Global.System.Data.DataColumn
        
        Private dcT26Calc As Global.System.Data.DataColumn
        
        Private dcT26c1 As Global.System.Data.DataColumn
        
        Private dcT26c2 As Global.System.Data.DataColumn
        
        Private dcT27c1 As Global.System.Data.DataColumn
        
        Private dcT27c2 As Global.System.Data.DataColumn
        
        Private dcT28c1 As Global.System.Data.DataColumn
        
        Private dcT28c2 As Global.System.Data.DataColumn
        
        Private dcT28TotCorr As Global.System.Data.DataColumn
        
        Private dcT28TotPlus As Global.System.Data.DataColumn
        
        Private dcNumModT28 As Global.System.Data.DataColumn
        
        Private dcT29Calc As Global.System.Data.DataColumn
        
        Private dcT29c1 As Global.System.Data.DataColumn
        
        Private dcT29c2 As Global.System.Data.DataColumn
        
        Private dcT30 As Global.System.Data.DataColumn
        
        Private dcT31c1 As Global.System.Data.DataColumn
        
        Private dcT31c2 As Global.System.Data.DataColumn
        
        Private dcT32c1 As Global.System.Data.DataColumn
        
        Private dcT32c2 As Global.System.Data.DataColumn
        
        Private dcT32TotCorr As Global.System.Data.DataColumn
        
        Private dcT32TotPlus As Global.System.Data.DataColumn
        
        Private dcNumModT32 As Global.System.Data.DataColumn
        
        Private dcT33c1 As Global.System.Data.DataColumn
        
        Private dcT33c2 As Global.System.Data.DataColumn
        
        Private dcT34Calc As Global.System.Data.DataColumn
        
        Private dcT34 As Global.System.Data.DataColumn
        
        Private dcT35 As Global.System.Data.DataColumn
        
        Private dcT41c1 As Global.System.Data.DataColumn
        
        Private dcT41c2 As Global.System.Data.DataColumn
        
        Private dcT41Ac1 As Global.System.Data.DataColumn
        
        Private dcT41Ac2 As Global.System.Data.DataColumn
        
        Private dcT42c1 As Global.System.Data.DataColumn
        
        Private dcT42c2 As Global.System.Data.DataColumn
        
        Private dcT42TotCorr As Global.System.Data.DataColumn
        
        Private dcT42TotPlus As Global.System.Data.DataColumn
        
        Private dcNumModT42 As Global.System.Data.DataColumn
        
        Private dcT43Calc As Global.System.Data.DataColumn
        
        Private dcT43 As Global.System.Data.DataColumn
        
        Private dcT44DiCui As Global.System.Data.DataColumn
        
        Private dcT44 As Global.System.Data.DataColumn
        
        Private dcT45 As Global.System.Data.DataColumn
        
        Private dcT51c1 As Global.System.Data.DataColumn
        
        Private dcT51c2 As Global.System.Data.DataColumn
        
        Private dcT52c1 As Global.System.Data.DataColumn
        
        Private dcT52c2 As Global.System.Data.DataColumn
        
        Private dcT53c1 As Global.System.Data.DataColumn
        
        Private dcT53c2 As Global.System.Data.DataColumn
        
        Private dcT54c1 As Global.System.Data.DataColumn
        
        Private dcT54c2 As Global.System.Data.DataColumn
        
        Private dcT55c1 As Global.System.Data.DataColumn
        
        Private dcT55c2 As Global.System.Data.DataColumn
        
        Private dcT56c1 As Global.System.Data.DataColumn
        
        Private dcT56c2 As Global.System.Data.DataColumn
        
        Private dcT57c1 As Global.System.Data.DataColumn
        
        Private dcT57c2 As Global.System.Data.DataColumn
        
        Private dcT61c1Calc As Global.System.Data.DataColumn
        
        Private dcT61c1 As Global.System.Data.DataColumn
        
        Private dcT61c2 As Global.System.Data.DataColumn
        
        Private dcT62 As Global.System.Data.DataColumn
        
        Private dcT63 As Global.System.Data.DataColumn
        
        Private dcT64 As Global.System.Data.DataColumn
        
        Private dcT71c1 As Global.System.Data.DataColumn
        
        Private dcT71c2 As Global.System.Data.DataColumn
        
        Private dcT71c3 As Global.System.Data.DataColumn
        
        Private dcT72 As Global.System.Data.DataColumn
        
        Private dcT73 As Global.System.Data.DataColumn
        
        Private dcT74 As Global.System.Data.DataColumn
        
        Private dcT81c1 As Global.System.Data.DataColumn
        
        Private dcT81c2 As Global.System.Data.DataColumn
        
        Private dcT81c3 As Global.System.Data.DataColumn
        
        Private dcT82c1 As Global.System.Data.DataColumn
        
        Private dcT82c2 As Global.System.Data.DataColumn
        
        Private dcT82c3 As Global.System.Data.DataColumn
        
        Private dcT86 As Global.System.Data.DataColumn
        
        Private dcT88 As Global.System.Data.DataColumn
        
        Private dcT89 As Global.System.Data.DataColumn
        
        Private dcT90 As Global.System.Data.DataColumn
        
        Private dcCalc_T_Minus As Global.System.Data.DataColumn
        
        Private dcT101c1_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT101c2_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT101c3_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT101c4_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT101c1 As Global.System.Data.DataColumn
        
        Private dcT101c2 As Global.System.Data.DataColumn
        
        Private dcT101c3 As Global.System.Data.DataColumn
        
        Private dcT101c4 As Global.System.Data.DataColumn
        
        Private dcT101c5 As Global.System.Data.DataColumn
        
        Private dcT102c1_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT102c2_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT102c3_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT102c4_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT102c1 As Global.System.Data.DataColumn
        
        Private dcT102c2 As Global.System.Data.DataColumn
        
        Private dcT102c3 As Global.System.Data.DataColumn
        
        Private dcT102c4 As Global.System.Data.DataColumn
        
        Private dcT102c5 As Global.System.Data.DataColumn
        
        Private dcT103c1_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT103c2_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT103c3_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT103c4_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT103c1 As Global.System.Data.DataColumn
        
        Private dcT103c2 As Global.System.Data.DataColumn
        
        Private dcT103c3 As Global.System.Data.DataColumn
        
        Private dcT103c4 As Global.System.Data.DataColumn
        
        Private dcT103c5 As Global.System.Data.DataColumn
        
        Private dcT104c1_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT104c2_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT104c3_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT104c4_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT104c1 As Global.System.Data.DataColumn
        
        Private dcT104c2 As Global.System.Data.DataColumn
        
        Private dcT104c3 As Global.System.Data.DataColumn
        
        Private dcT104c4 As Global.System.Data.DataColumn
        
        Private dcT104c5 As Global.System.Data.DataColumn
        
        Private dcT105c1_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT105c2_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT105c3_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT105c4_Ecc_Ins As Global.System.Data.DataColumn
        
        Private dcT105c1 As Global.System.Data.DataColumn
        
        Private dcT105c2 As Global.System.Data.DataColumn
        
        Private dcT105c3 As Global.System.Data.DataColumn
        
        Private dcT105c4 As Global.System.Data.DataColumn
        
        Private dcT105c5 As Global.System.Data.DataColumn
        
        Private dcCredCompF24 As Global.System.Data.DataColumn
        
        Private dcT111c1 As Global.System.Data.DataColumn
        
        Private dcT111c2 As Global.System.Data.DataColumn
        
        Private dcT111c3 As Global.System.Data.DataColumn
        
        Private dcT112c1 As Global.System.Data.DataColumn
        
        Private dcT112c2 As Global.System.Data.DataColumn
        
        Private dcT112c3 As Global.System.Data.DataColumn
        
        Private dcT113 As Global.System.Data.DataColumn
        
        Private dcT113Trust As Global.System.Data.DataColumn
        
        Private dcNumModPartR As Global.System.Data.DataColumn
        
        Private dcRataI_Nov As Global.System.Data.DataColumn
        
        Private dcRataII_Nov As Global.System.Data.DataColumn
        
        Private dcRataIII_Nov As Global.System.Data.DataColumn
        
        Private dcAnnota1 As Global.System.Data.DataColumn
        
        Private dcAnnota2 As Global.System.Data.DataColumn
        
        Private dcAnnota3 As Global.System.Data.DataColumn
        
        Private dcAnnota4 As Global.System.Data.DataColumn
        
        Private dcAnnota5 As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_109")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_T = MyBase.Columns("Calc_T")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcT1 = MyBase.Columns("T1")
            Me.dcT1c2 = MyBase.Columns("T1c2")
            Me.dcT2CostoRid = MyBase.Columns("T2CostoRid")
            Me.dcT2CostoAff = MyBase.Columns("T2CostoAff")
            Me.dcT2c3 = MyBase.Columns("T2c3")
            Me.dcT2c4 = MyBase.Columns("T2c4")
            Me.dcT2TotCorr = MyBase.Columns("T2TotCorr")
            Me.dcT2TotPlus = MyBase.Columns("T2TotPlus")
            Me.dcT2TotMin = MyBase.Columns("T2TotMin")
            Me.dcNumModT2 = MyBase.Columns("NumModT2")
            Me.dcT3SezICalc = MyBase.Columns("T3SezICalc")
            Me.dcT3SezI = MyBase.Columns("T3SezI")
            Me.dcT3SezIICalc = MyBase.Columns("T3SezIICalc")
            Me.dcT3SezII = MyBase.Columns("T3SezII")
            Me.dcT3 = MyBase.Columns("T3")
            Me.dcT4DiCui = MyBase.Columns("T4DiCui")
            Me.dcT4 = MyBase.Columns("T4")
            Me.dcT5 = MyBase.Columns("T5")
            Me.dcT6 = MyBase.Columns("T6")
            Me.dcT11c1 = MyBase.Columns("T11c1")
            Me.dcT11c2 = MyBase.Columns("T11c2")
            Me.dcT12CostoAff = MyBase.Columns("T12CostoAff")
            Me.dcT12Bar = MyBase.Columns("T12Bar")
            Me.dcT12c3 = MyBase.Columns("T12c3")
            Me.dcT12c4 = MyBase.Columns("T12c4")
            Me.dcT12TotCorr = MyBase.Columns("T12TotCorr")
            Me.dcT12TotPlus = MyBase.Columns("T12TotPlus")
            Me.dcT12TotMin = MyBase.Columns("T12TotMin")
            Me.dcNumModT12 = MyBase.Columns("NumModT12")
            Me.dcT13SezICalc = MyBase.Columns("T13SezICalc")
            Me.dcT13SezI = MyBase.Columns("T13SezI")
            Me.dcT13SezIICalc = MyBase.Columns("T13SezIICalc")
            Me.dcT13SezII = MyBase.Columns("T13SezII")
            Me.dcT13 = MyBase.Columns("T13")
            Me.dcT14DiCui = MyBase.Columns("T14DiCui")
            Me.dcT14 = MyBase.Columns("T14")
            Me.dcT15 = MyBase.Columns("T15")
            Me.dcT16 = MyBase.Columns("T16")
            Me.dcT21c1 = MyBase.Columns("T21c1")
            Me.dcT21c2 = MyBase.Columns("T21c2")
            Me.dcT22c1 = MyBase.Columns("T22c1")
            Me.dcT22c2 = MyBase.Columns("T22c2")
            Me.dcT22TotCorr = MyBase.Columns("T22TotCorr")
            Me.dcT22TotPlus = MyBase.Columns("T22TotPlus")
            Me.dcNumModT22 = MyBase.Columns("NumModT22")
            Me.dcT23Calc = MyBase.Columns("T23Calc")
            Me.dcT23c1 = MyBase.Columns("T23c1")
            Me.dcT23c2 = MyBase.Columns("T23c2")
            Me.dcT24c1 = MyBase.Columns("T24c1")
            Me.dcT24c2 = MyBase.Columns("T24c2")
            Me.dcT25c1 = MyBase.Columns("T25c1")
            Me.dcT25c2 = MyBase.Columns("T25c2")
            Me.dcT25TotCorr = MyBase.Columns("T25TotCorr")
            Me.dcT25TotPlus = MyBase.Columns("T25TotPlus")
            Me.dcNumModT25 = MyBase.Columns("NumModT25")
            Me.dcT26Calc = MyBase.Columns("T26Calc")
            Me.dcT26c1 = MyBase.Columns("T26c1")
            Me.dcT26c2 = MyBase.Columns("T26c2")
            Me.dcT27c1 = MyBase.Columns("T27c1")
            Me.dcT27c2 = MyBase.Columns("T27c2")
            Me.dcT28c1 = MyBase.Columns("T28c1")
            Me.dcT28c2 = MyBase.Columns("T28c2")
            Me.dcT28TotCorr = MyBase.Columns("T28TotCorr")
            Me.dcT28TotPlus = MyBase.Columns("T28TotPlus")
            Me.dcNumModT28 = MyBase.Columns("NumModT28")
            Me.dcT29Calc = MyBase.Columns("T29Calc")
            Me.dcT29c1 = MyBase.Columns("T29c1")
            Me.dcT29c2 = MyBase.Columns("T29c2")
            Me.dcT30 = MyBase.Columns("T30")
            Me.dcT31c1 = MyBase.Columns("T31c1")
            Me.dcT31c2 = MyBase.Columns("T31c2")
            Me.dcT32c1 = MyBase.Columns("T32c1")
            Me.dcT32c2 = MyBase.Columns("T32c2")
            Me.dcT32TotCorr = MyBase.Columns("T32TotCorr")
            Me.dcT32TotPlus = MyBase.Columns("T32TotPlus")
            Me.dcNumModT32 = MyBase.Columns("NumModT32")
            Me.dcT33c1 = MyBase.Columns("T33c1")
            Me.dcT33c2 = MyBase.Columns("T33c2")
            Me.dcT34Calc = MyBase.Columns("T34Calc")
            Me.dcT34 = MyBase.Columns("T34")
            Me.dcT35 = MyBase.Columns("T35")
            Me.dcT41c1 = MyBase.Columns("T41c1")
            Me.dcT41c2 = MyBase.Columns("T41c2")
            Me.dcT41Ac1 = MyBase.Columns("T41Ac1")
            Me.dcT41Ac2 = MyBase.Columns("T41Ac2")
            Me.dcT42c1 = MyBase.Columns("T42c1")
            Me.dcT42c2 = MyBase.Columns("T42c2")
            Me.dcT42TotCorr = MyBase.Columns("T42TotCorr")
            Me.dcT42TotPlus = MyBase.Columns("T42TotPlus")
            Me.dcNumModT42 = MyBase.Columns("NumModT42")
            Me.dcT43Calc = MyBase.Columns("T43Calc")
            Me.dcT43 = MyBase.Columns("T43")
            Me.dcT44DiCui = MyBase.Columns("T44DiCui")
            Me.dcT44 = MyBase.Columns("T44")
            Me.dcT45 = MyBase.Columns("T45")
            Me.dcT51c1 = MyBase.Columns("T51c1")
            Me.dcT51c2 = MyBase.Columns("T51c2")
            Me.dcT52c1 = MyBase.Columns("T52c1")
            Me.dcT52c2 = MyBase.Columns("T52c2")
            Me.dcT53c1 = MyBase.Columns("T53c1")
            Me.dcT53c2 = MyBase.Columns("T53c2")
            Me.dcT54c1 = MyBase.Columns("T54c1")
            Me.dcT54c2 = MyBase.Columns("T54c2")
            Me.dcT55c1 = MyBase.Columns("T55c1")
            Me.dcT55c2 = MyBase.Columns("T55c2")
            Me.dcT56c1 = MyBase.Columns("T56c1")
            Me.dcT56c2 = MyBase.Columns("T56c2")
            Me.dcT57c1 = MyBase.Columns("T57c1")
            Me.dcT57c2 = MyBase.Columns("T57c2")
            Me.dcT61c1Calc = MyBase.Columns("T61c1Calc")
            Me.dcT61c1 = MyBase.Columns("T61c1")
            Me.dcT61c2 = MyBase.Columns("T61c2")
            Me.dcT62 = MyBase.Columns("T62")
            Me.dcT63 = MyBase.Columns("T63")
            Me.dcT64 = MyBase.Columns("T64")
            Me.dcT71c1 = MyBase.Columns("T71c1")
            Me.dcT71c2 = MyBase.Columns("T71c2")
            Me.dcT71c3 = MyBase.Columns("T71c3")
            Me.dcT72 = MyBase.Columns("T72")
            Me.dcT73 = MyBase.Columns("T73")
            Me.dcT74 = MyBase.Columns("T74")
            Me.dcT81c1 = MyBase.Columns("T81c1")
            Me.dcT81c2 = MyBase.Columns("T81c2")
            Me.dcT81c3 = MyBase.Columns("T81c3")
            Me.dcT82c1 = MyBase.Columns("T82c1")
            Me.dcT82c2 = MyBase.Columns("T82c2")
            Me.dcT82c3 = MyBase.Columns("T82c3")
            Me.dcT86 = MyBase.Columns("T86")
            Me.dcT88 = MyBase.Columns("T88")
            Me.dcT89 = MyBase.Columns("T89")
            Me.dcT90 = MyBase.Columns("T90")
            Me.dcCalc_T_Minus = MyBase.Columns("Calc_T_Minus")
            Me.dcT101c1_Ecc_Ins = MyBase.Columns("T101c1_Ecc_Ins")
            Me.dcT101c2_Ecc_Ins = MyBase.Columns("T101c2_Ecc_Ins")
            Me.dcT101c3_Ecc_Ins = MyBase.Columns("T101c3_Ecc_Ins")
            Me.dcT101c4_Ecc_Ins = MyBase.Columns("T101c4_Ecc_Ins")
            Me.dcT101c1 = MyBase.Columns("T101c1")
            Me.dcT101c2 = MyBase.Columns("T101c2")
            Me.dcT101c3 = MyBase.Columns("T101c3")
            Me.dcT101c4 = MyBase.Columns("T101c4")
            Me.dcT101c5 = MyBase.Columns("T101c5")
            Me.dcT102c1_Ecc_Ins = MyBase.Columns("T102c1_Ecc_Ins")
            Me.dcT102c2_Ecc_Ins = MyBase.Columns("T102c2_Ecc_Ins")
            Me.dcT102c3_Ecc_Ins = MyBase.Columns("T102c3_Ecc_Ins")
            Me.dcT102c4_Ecc_Ins = MyBase.Columns("T102c4_Ecc_Ins")
            Me.dcT102c1 = MyBase.Columns("T102c1")
            Me.dcT102c2 = MyBase.Columns("T102c2")
            Me.dcT102c3 = MyBase.Columns("T102c3")
            Me.dcT102c4 = MyBase.Columns("T102c4")
            Me.dcT102c5 = MyBase.Columns("T102c5")
            Me.dcT103c1_Ecc_Ins = MyBase.Columns("T103c1_Ecc_Ins")
            Me.dcT103c2_Ecc_Ins = MyBase.Columns("T103c2_Ecc_Ins")
            Me.dcT103c3_Ecc_Ins = MyBase.Columns("T103c3_Ecc_Ins")
            Me.dcT103c4_Ecc_Ins = MyBase.Columns("T103c4_Ecc_Ins")
            Me.dcT103c1 = MyBase.Columns("T103c1")
            Me.dcT103c2 = MyBase.Columns("T103c2")
            Me.dcT103c3 = MyBase.Columns("T103c3")
            Me.dcT103c4 = MyBase.Columns("T103c4")
            Me.dcT103c5 = MyBase.Columns("T103c5")
            Me.dcT104c1_Ecc_Ins = MyBase.Columns("T104c1_Ecc_Ins")
            Me.dcT104c2_Ecc_Ins = MyBase.Columns("T104c2_Ecc_Ins")
            Me.dcT104c3_Ecc_Ins = MyBase.Columns("T104c3_Ecc_Ins")
            Me.dcT104c4_Ecc_Ins = MyBase.Columns("T104c4_Ecc_Ins")
            Me.dcT104c1 = MyBase.Columns("T104c1")
            Me.dcT104c2 = MyBase.Columns("T104c2")
            Me.dcT104c3 = MyBase.Columns("T104c3")
            Me.dcT104c4 = MyBase.Columns("T104c4")
            Me.dcT104c5 = MyBase.Columns("T104c5")
            Me.dcT105c1_Ecc_Ins = MyBase.Columns("T105c1_Ecc_Ins")
            Me.dcT105c2_Ecc_Ins = MyBase.Columns("T105c2_Ecc_Ins")
            Me.dcT105c3_Ecc_Ins = MyBase.Columns("T105c3_Ecc_Ins")
            Me.dcT105c4_Ecc_Ins = MyBase.Columns("T105c4_Ecc_Ins")
            Me.dcT105c1 = MyBase.Columns("T105c1")
            Me.dcT105c2 = MyBase.Columns("T105c2")
            Me.dcT105c3 = MyBase.Columns("T105c3")
            Me.dcT105c4 = MyBase.Columns("T105c4")
            Me.dcT105c5 = MyBase.Columns("T105c5")
            Me.dcCredCompF24 = MyBase.Columns("CredCompF24")
            Me.dcT111c1 = MyBase.Columns("T111c1")
            Me.dcT111c2 = MyBase.Columns("T111c2")
            Me.dcT111c3 = MyBase.Columns("T111c3")
            Me.dcT112c1 = MyBase.Columns("T112c1")
            Me.dcT112c2 = MyBase.Columns("T112c2")
            Me.dcT112c3 = MyBase.Columns("T112c3")
            Me.dcT113 = MyBase.Columns("T113")
            Me.dcT113Trust = MyBase.Columns("T113Trust")
            Me.dcNumModPartR = MyBase.Columns("NumModPartR")
            Me.dcRataI_Nov = MyBase.Columns("RataI_Nov")
            Me.dcRataII_Nov = MyBase.Columns("RataII_Nov")
            Me.dcRataIII_Nov = MyBase.Columns("RataIII_Nov")
            Me.dcAnnota1 = MyBase.Columns("Annota1")
            Me.dcAnnota2 = MyBase.Columns("Annota2")
            Me.dcAnnota3 = MyBase.Columns("Annota3")
            Me.dcAnnota4 = MyBase.Columns("Annota4")
            Me.dcAnnota5 = MyBase.Columns("Annota5")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_103
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_103 As _740_103DataTable
    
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
            If (Not (ds.Tables("740_103")) Is Nothing) Then
                Me.Tables.Add(New _740_103DataTable(ds.Tables("740_103")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_103 = CType(Me.Tables("740_103"),_740_103DataTable)
        If (Not (Me.dt740_103) Is Nothing) Then
            Me.dt740_103.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_103"
        Me.EnforceConstraints = true
        Me.dt740_103 = New _740_103DataTable
        Me.Tables.Add(Me.dt740_103)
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
            If (Object.Equals(dt.GetType, objtype)) Then
                Return CType(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_103() As _740_103DataTable
        Get
            Return Me.dt740_103
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_103 = CType(MyBase.Clone,ds740_103)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_103DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcDenom1 As Global.System.Data.DataColumn
        
        Private dcFisEst As Global.System.Data.DataColumn
        
        Private dcDatTerm As Global.System.Data.DataColumn
        
        Private dcCodComLeg As Global.System.Data.DataColumn
        
        Private dcComLeg As Global.System.Data.DataColumn
        
        Private dcProLeg As Global.System.Data.DataColumn
        
        Private dcCapLeg As Global.System.Data.DataColumn
        
        Private dcIndLeg As Global.System.Data.DataColumn
        
        Private dcCodEstLeg As Global.System.Data.DataColumn
        
        Private dcCodComSta As Global.System.Data.DataColumn
        
        Private dcComSta As Global.System.Data.DataColumn
        
        Private dcProSta As Global.System.Data.DataColumn
        
        Private dcCapSta As Global.System.Data.DataColumn
        
        Private dcIndSta As Global.System.Data.DataColumn
        
        Private dcMonitoraggio As Global.System.Data.DataColumn
        
        Private dcArt167 As Global.System.Data.DataColumn
        
        Private dcArt168Ter As Global.System.Data.DataColumn
        
        Private dcArt167_4ter As Global.System.Data.DataColumn
        
        Private dcOICR As Global.System.Data.DataColumn
        
        Private dcCFC As Global.System.Data.DataColumn
        
        Private dcCodEstSta As Global.System.Data.DataColumn
        
        Private dcTipCont As Global.System.Data.DataColumn
        
        Private dcContInd As Global.System.Data.DataColumn
        
        Private dcNumProgr As Global.System.Data.DataColumn
        
        Private dcCodFisCont As Global.System.Data.DataColumn
        
        Private dcFC2 As Global.System.Data.DataColumn
        
        Private dcFC3 As Global.System.Data.DataColumn
        
        Private dcFC4 As Global.System.Data.DataColumn
        
        Private dcFC5 As Global.System.Data.DataColumn
        
        Private dcFC6Diversi As Global.System.Data.DataColumn
        
        Private dcFC6c1 As Global.System.Data.DataColumn
        
        Private dcFC6c2 As Global.System.Data.DataColumn
        
        Private dcFC7 As Global.System.Data.DataColumn
        
        Private dcFC8 As Global.System.Data.DataColumn
        
        Private dcFC9 As Global.System.Data.DataColumn
        
        Private dcFC10Neg As Global.System.Data.DataColumn
        
        Private dcFC10 As Global.System.Data.DataColumn
        
        Private dcFC11 As Global.System.Data.DataColumn
        
        Private dcFC12AltriAmm As Global.System.Data.DataColumn
        
        Private dcFC12c1 As Global.System.Data.DataColumn
        
        Private dcFC12c2 As Global.System.Data.DataColumn
        
        Private dcFC12c3 As Global.System.Data.DataColumn
        
        Private dcFC13 As Global.System.Data.DataColumn
        
        Private dcFC14AltreSva As Global.System.Data.DataColumn
        
        Private dcFC14Art105 As Global.System.Data.DataColumn
        
        Private dcFC14Art106 As Global.System.Data.DataColumn
        
        Private dcFC14 As Global.System.Data.DataColumn
        
        Private dcFC15DiCui As Global.System.Data.DataColumn
        
        Private dcFC15 As Global.System.Data.DataColumn
        
        Private dcFC16AltreSp As Global.System.Data.DataColumn
        
        Private dcFC16c1 As Global.System.Data.DataColumn
        
        Private dcFC16c2 As Global.System.Data.DataColumn
        
        Private dcFC16 As Global.System.Data.DataColumn
        
        Private dcFC17 As Global.System.Data.DataColumn
        
        Private dcFC18 As Global.System.Data.DataColumn
        
        Private dcVarAumCod01 As Global.System.Data.DataColumn
        
        Private dcVarAumVal01 As Global.System.Data.DataColumn
        
        Private dcVarAumCod02 As Global.System.Data.DataColumn
        
        Private dcVarAumVal02 As Global.System.Data.DataColumn
        
        Private dcVarAumCod03 As Global.System.Data.DataColumn
        
        Private dcVarAumVal03 As Global.System.Data.DataColumn
        
        Private dcVarAumCod04 As Global.System.Data.DataColumn
        
        Private dcVarAumVal04 As Global.System.Data.DataColumn
        
        Private dcVarAumCod05 As Global.System.Data.DataColumn
        
        Private dcVarAumVal05 As Global.System.Data.DataColumn
        
        Private dcVarAumCod06 As Global.System.Data.DataColumn
        
        Private dcVarAumVal06 As Global.System.Data.DataColumn
        
        Private dcVarAumCod07 As Global.System.Data.DataColumn
        
        Private dcVarAumVal07 As Global.System.Data.DataColumn
        
        Private dcVarAumCod08 As Global.System.Data.DataColumn
        
        Private dcVarAumVal08 As Global.System.Data.DataColumn
        
        Private dcVarAumCod09 As Global.System.Data.DataColumn
        
        Private dcVarAumVal09 As Global.System.Data.DataColumn
        
        Private dcVarAumCod10 As Global.System.Data.DataColumn
        
        Private dcVarAumVal10 As Global.System.Data.DataColumn
        
        Private dcVarAumCod11 As Global.System.Data.DataColumn
        
        Private dcVarAumVal11 As Global.System.Data.DataColumn
        
        Private dcVarAumCod12 As Global.System.Data.DataColumn
        
        Private dcVarAumVal12 As Global.System.Data.DataColumn
        
        Private dcVarAumCod13 As Global.System.Data.DataColumn
        
        Private dcVarAumVal13 As Global.System.Data.DataColumn
        
        Private dcVarAumCod14 As Global.System.Data.DataColumn
        
        Private dcVarAumVal14 As Global.System.Data.DataColumn
        
        Private dcVarAumCod15 As Global.System.Data.DataColumn
        
        Private dcVarAumVal15 As Global.System.Data.DataColumn
        
        Private dcVarAumCod16 As Global.System.Data.DataColumn
        
        Private dcVarAumVal16 As Global.System.Data.DataColumn
        
        Private dcVarAumCod17 As Global.System.Data.DataColumn
        
        Private dcVarAumVal17 As Global.System.Data.DataColumn
        
        Private dcVarAumCod18 As Global.System.Data.DataColumn
        
        Private dcVarAumVal18 As Global.System.Data.DataColumn
        
        Private dcVarAumCod19 As Global.System.Data.DataColumn
        
        Private dcVarAumVal19 As Global.System.Data.DataColumn
        
        Private dcVarAumCod20 As Global.System.Data.DataColumn
        
        Private dcVarAumVal20 As Global.System.Data.DataColumn
        
        Private dcVarAumCod21 As Global.System.Data.DataColumn
        
        Private dcVarAumVal21 As Global.System.Data.DataColumn
        
        Private dcVarAumCod22 As Global.System.Data.DataColumn
        
        Private dcVarAumVal22 As Global.System.Data.DataColumn
        
        Private dcVarAumCod23 As Global.System.Data.DataColumn
        
        Private dcVarAumVal23 As Global.System.Data.DataColumn
        
        Private dcVarAumCod24 As Global.System.Data.DataColumn
        
        Private dcVarAumVal24 As Global.System.Data.DataColumn
        
        Private dcVarAumCod25 As Global.System.Data.DataColumn
        
        Private dcVarAumVal25 As Global.System.Data.DataColumn
        
        Private dcVarAumCod26 As Global.System.Data.DataColumn
        
        Private dcVarAumVal26 As Global.System.Data.DataColumn
        
        Private dcVarAumCod27 As Global.System.Data.DataColumn
        
        Private dcVarAumVal27 As Global.System.Data.DataColumn
        
        Private dcFC20 As Global.System.Data.DataColumn
        
        Private dcFC21 As Global.System.Data.DataColumn
        
        Private dcFC22 As Global.System.Data.DataColumn
        
        Private dcFC23 As Global.System.Data.DataColumn
        
        Private dcFC24AltreSp As Global.System.Data.DataColumn
        
        Private dcFC24c1 As Global.System.Data.DataColumn
        
        Private dcFC24c2 As Global.System.Data.DataColumn
        
        Private dcFC24 As Global.System.Data.DataColumn
        
        Private dcFC25 As Global.System.Data.DataColumn
        
        Private dcFC26c1 As Global.System.Data.DataColumn
        
        Private dcFC26 As Global.System.Data.DataColumn
        
        Private dcFC27c1 As Global.System.Data.DataColumn
        
        Private dcFC27c2 As Global.System.Data.DataColumn
        
        Private dcFC27 As Global.System.Data.DataColumn
        
        Private dcFC28 As Global.System.Data.DataColumn
        
        Private dcFC29 As Global.System.Data.DataColumn
        
        Private dcVarDimCod01 As Global.System.Data.DataColumn
        
        Private dcVarDimVal01 As Global.System.Data.DataColumn
        
        Private dcVarDimCod02 As Global.System.Data.DataColumn
        
        Private dcVarDimVal02 As Global.System.Data.DataColumn
        
        Private dcVarDimCod03 As Global.System.Data.DataColumn
        
        Private dcVarDimVal03 As Global.System.Data.DataColumn
        
        Private dcVarDimCod04 As Global.System.Data.DataColumn
        
        Private dcVarDimVal04 As Global.System.Data.DataColumn
        
        Private dcVarDimCod05 As Global.System.Data.DataColumn
        
        Private dcVarDimVal05 As Global.System.Data.DataColumn
        
        Private dcVarDimCod06 As Global.System.Data.DataColumn
        
        Private dcVarDimVal06 As Global.System.Data.DataColumn
        
        Private dcVarDimCod07 As Global.System.Data.DataColumn
        
        Private dcVarDimVal07 As Global.System.Data.DataColumn
        
        Private dcVarDimCod08 As Global.System.Data.DataColumn
        
        Private dcVarDimVal08 As Global.System.Data.DataColumn
        
        Private dcVarDimCod09 As Global.System.Data.DataColumn
        
        Private dcVarDimVal09 As Global.System.Data.DataColumn
        
        Private dcVarDimCod10 As Global.System.Data.DataColumn
        
        Private dcVarDimVal10 As Global.System.Data.DataColumn
        
        Private dcVarDimCod11 As Global.System.Data.DataColumn
        
        Private dcVarDimVal11 As Global.System.Data.DataColumn
        
        Private dcVarDimCod12 As Global.System.Data.DataColumn
        
        Private dcVarDimVal12 As Global.System.Data.DataColumn
        
        Private dcVarDimCod13 As Global.System.Data.DataColumn
        
        Private dcVarDimVal13 As Global.System.Data.DataColumn
        
        Private dcVarDimCod14 As Global.System.Data.DataColumn
        
        Private dcVarDimVal14 As Global.System.Data.DataColumn
        
        Private dcVarDimCod15 As Global.System.Data.DataColumn
        
        Private dcVarDimVal15 As Global.System.Data.DataColumn
        
        Private dcVarDimCod16 As Global.System.Data.DataColumn
        
        Private dcVarDimVal16 As Global.System.Data.DataColumn
        
        Private dcVarDimCod17 As Global.System.Data.DataColumn
        
        Private dcVarDimVal17 As Global.System.Data.DataColumn
        
        Private dcVarDimCod18 As Global.System.Data.DataColumn
        
        Private dcVarDimVal18 As Global.System.Data.DataColumn
        
        Private dcVarDimCod19 As Global.System.Data.DataColumn
        
        Private dcVarDimVal19 As Global.System.Data.DataColumn
        
        Private dcVarDimCod20 As Global.System.Data.DataColumn
        
        Private dcVarDimVal20 As Global.System.Data.DataColumn
        
        Private dcVarDimCod21 As Global.System.Data.DataColumn
        
        Private dcVarDimVal21 As Global.System.Data.DataColumn
        
        Private dcVarDimCod22 As Global.System.Data.DataColumn
        
        Private dcVarDimVal22 As Global.System.Data.DataColumn
        
        Private dcVarDimCod23 As Global.System.Data.DataColumn
        
        Private dcVarDimVal23 As Global.System.Data.DataColumn
        
        Private dcVarDimCod24 As Global.System.Data.DataColumn
        
        Private dcVarDimVal24 As Global.System.Data.DataColumn
        
        Private dcVarDimCod25 As Global.System.Data.DataColumn
        
        Private dcVarDimVal25 As Global.System.Data.DataColumn
        
        Private dcVarDimCod26 As Global.System.Data.DataColumn
        
        Private dcVarDimVal26 As Global.System.Data.DataColumn
        
        Private dcVarDimCod27 As Global.System.Data.DataColumn
        
        Private dcVarDimVal27 As Global.System.Data.DataColumn
        
        Private dcFC31 As Global.System.Data.DataColumn
        
        Private dcFC32 As Global.System.Data.DataColumn
        
        Private dcFC33 As Global.System.Data.DataColumn
        
        Private dcFC34 As Global.System.Data.DataColumn
        
        Private dcFC35 As Global.System.Data.DataColumn
        
        Private dcFC36PerdLim As Global.System.Data.DataColumn
        
        Private dcFC36PerdPiena As Global.System.Data.DataColumn
        
        Private dcFC36 As Global.System.Data.DataColumn
        
        Private dcFC37 As Global.System.Data.DataColumn
        
        Private dcFC38Perd As Global.System.Data.DataColumn
        
        Private dcFC38 As Global.System.Data.DataColumn
        
        Private dcFC39 As Global.System.Data.DataColumn
        
        Private dcCalcPerd As Global.System.Data.DataColumn
        
        Private dcPerdMisLim As Global.System.Data.DataColumn
        
        Private dcPerdMisPiena As Global.System.Data.DataColumn
        
        Private dcFC40c1 As Global.System.Data.DataColumn
        
        Private dcFC40c2 As Global.System.Data.DataColumn
        
        Private dcFC41c1 As Global.System.Data.DataColumn
        
        Private dcFC41c2 As Global.System.Data.DataColumn
        
        Private dcFC71c1 As Global.System.Data.DataColumn
        
        Private dcFC71c2 As Global.System.Data.DataColumn
        
        Private dcFC71c3 As Global.System.Data.DataColumn
        
        Private dcFC71c4 As Global.System.Data.DataColumn
        
        Private dcFC71c5 As Global.System.Data.DataColumn
        
        Private dcFC71c6 As Global.System.Data.DataColumn
        
        Private dcFC72c1 As Global.System.Data.DataColumn
        
        Private dcFC72c2 As Global.System.Data.DataColumn
        
        Private dcFC72c3 As Global.System.Data.DataColumn
        
        Private dcFC72c4 As Global.System.Data.DataColumn
        
        Private dcFC72c5 As Global.System.Data.DataColumn
        
        Private dcFC72c6 As Global.System.Data.DataColumn
        
        Private dcFC72c7 As Global.System.Data.DataColumn
        
        Private dcFC73 As Global.System.Data.DataColumn
        
        Private dcFC74c1 As Global.System.Data.DataColumn
        
        Private dcFC74c2 As Global.System.Data.DataColumn
        
        Private dcFC75c1 As Global.System.Data.DataColumn
        
        Private dcFC75c2 As Global.System.Data.DataColumn
        
        Private dcFC75c3 As Global.System.Data.DataColumn
        
        Private dcFC75c4 As Global.System.Data.DataColumn
        
        Private dcBarrConfA As Global.System.Data.DataColumn
        
        Private dcBarrCongruiA As Global.System.Data.DataColumn
        
        Private dcDatPeriziaA As Global.System.Data.DataColumn
        
        Private dcCognomeAttA As Global.System.Data.DataColumn
        
        Private dcNomeAttA As Global.System.Data.DataColumn
        
        Private dcCodFisAttA As Global.System.Data.DataColumn
        
        Private dcNumFCFiglio As Global.System.Data.DataColumn
        
        Private dcFC73c1 As Global.System.Data.DataColumn
        
        Private dcFC73c2 As Global.System.Data.DataColumn
        
        Private dcFC73c3 As Global.System.Data.DataColumn
        
        Private dcFC73c4 As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_103")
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
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcDenom1 = MyBase.Columns("Denom1")
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcDatTerm = MyBase.Columns("DatTerm")
            Me.dcCodComLeg = MyBase.Columns("CodComLeg")
            Me.dcComLeg = MyBase.Columns("ComLeg")
            Me.dcProLeg = MyBase.Columns("ProLeg")
            Me.dcCapLeg = MyBase.Columns("CapLeg")
            Me.dcIndLeg = MyBase.Columns("IndLeg")
            Me.dcCodEstLeg = MyBase.Columns("CodEstLeg")
            Me.dcCodComSta = MyBase.Columns("CodComSta")
            Me.dcComSta = MyBase.Columns("ComSta")
            Me.dcProSta = MyBase.Columns("ProSta")
            Me.dcCapSta = MyBase.Columns("CapSta")
            Me.dcIndSta = MyBase.Columns("IndSta")
            Me.dcMonitoraggio = MyBase.Columns("Monitoraggio")
            Me.dcArt167 = MyBase.Columns("Art167")
            Me.dcArt168Ter = MyBase.Columns("Art168Ter")
            Me.dcArt167_4ter = MyBase.Columns("Art167_4ter")
            Me.dcOICR = MyBase.Columns("OICR")
            Me.dcCFC = MyBase.Columns("CFC")
            Me.dcCodEstSta = MyBase.Columns("CodEstSta")
            Me.dcTipCont = MyBase.Columns("TipCont")
            Me.dcContInd = MyBase.Columns("ContInd")
            Me.dcNumProgr = MyBase.Columns("NumProgr")
            Me.dcCodFisCont = MyBase.Columns("CodFisCont")
            Me.dcFC2 = MyBase.Columns("FC2")
            Me.dcFC3 = MyBase.Columns("FC3")
            Me.dcFC4 = MyBase.Columns("FC4")
            Me.dcFC5 = MyBase.Columns("FC5")
            Me.dcFC6Diversi = MyBase.Columns("FC6Diversi")
            Me.dcFC6c1 = MyBase.Columns("FC6c1")
            Me.dcFC6c2 = MyBase.Columns("FC6c2")
            Me.dcFC7 = MyBase.Columns("FC7")
            Me.dcFC8 = MyBase.Columns("FC8")
            Me.dcFC9 = MyBase.Columns("FC9")
            Me.dcFC10Neg = MyBase.Columns("FC10Neg")
            Me.dcFC10 = MyBase.Columns("FC10")
            Me.dcFC11 = MyBase.Columns("FC11")
            Me.dcFC12AltriAmm = MyBase.Columns("FC12AltriAmm")
            Me.dcFC12c1 = MyBase.Columns("FC12c1")
            Me.dcFC12c2 = MyBase.Columns("FC12c2")
            Me.dcFC12c3 = MyBase.Columns("FC12c3")
            Me.dcFC13 = MyBase.Columns("FC13")
            Me.dcFC14AltreSva = MyBase.Columns("FC14AltreSva")
            Me.dcFC14Art105 = MyBase.Columns("FC14Art105")
            Me.dcFC14Art106 = MyBase.Columns("FC14Art106")
            Me.dcFC14 = MyBase.Columns("FC14")
            Me.dcFC15DiCui = MyBase.Columns("FC15DiCui")
            Me.dcFC15 = MyBase.Columns("FC15")
            Me.dcFC16AltreSp = MyBase.Columns("FC16AltreSp")
            Me.dcFC16c1 = MyBase.Columns("FC16c1")
            Me.dcFC16c2 = MyBase.Columns("FC16c2")
            Me.dcFC16 = MyBase.Columns("FC16")
            Me.dcFC17 = MyBase.Columns("FC17")
            Me.dcFC18 = MyBase.Columns("FC18")
            Me.dcVarAumCod01 = MyBase.Columns("VarAumCod01")
            Me.dcVarAumVal01 = MyBase.Columns("VarAumVal01")
            Me.dcVarAumCod02 = MyBase.Columns("VarAumCod02")
            Me.dcVarAumVal02 = MyBase.Columns("VarAumVal02")
            Me.dcVarAumCod03 = MyBase.Columns("VarAumCod03")
            Me.dcVarAumVal03 = MyBase.Columns("VarAumVal03")
            Me.dcVarAumCod04 = MyBase.Columns("VarAumCod04")
            Me.dcVarAumVal04 = MyBase.Columns("VarAumVal04")
            Me.dcVarAumCod05 = MyBase.Columns("VarAumCod05")
            Me.dcVarAumVal05 = MyBase.Columns("VarAumVal05")
            Me.dcVarAumCod06 = MyBase.Columns("VarAumCod06")
            Me.dcVarAumVal06 = MyBase.Columns("VarAumVal06")
            Me.dcVarAumCod07 = MyBase.Columns("VarAumCod07")
            Me.dcVarAumVal07 = MyBase.Columns("VarAumVal07")
            Me.dcVarAumCod08 = MyBase.Columns("VarAumCod08")
            Me.dcVarAumVal08 = MyBase.Columns("VarAumVal08")
            Me.dcVarAumCod09 = MyBase.Columns("VarAumCod09")
            Me.dcVarAumVal09 = MyBase.Columns("VarAumVal09")
            Me.dcVarAumCod10 = MyBase.Columns("VarAumCod10")
            Me.dcVarAumVal10 = MyBase.Columns("VarAumVal10")
            Me.dcVarAumCod11 = MyBase.Columns("VarAumCod11")
            Me.dcVarAumVal11 = MyBase.Columns("VarAumVal11")
            Me.dcVarAumCod12 = MyBase.Columns("VarAumCod12")
            Me.dcVarAumVal12 = MyBase.Columns("VarAumVal12")
            Me.dcVarAumCod13 = MyBase.Columns("VarAumCod13")
            Me.dcVarAumVal13 = MyBase.Columns("VarAumVal13")
            Me.dcVarAumCod14 = MyBase.Columns("VarAumCod14")
            Me.dcVarAumVal14 = MyBase.Columns("VarAumVal14")
            Me.dcVarAumCod15 = MyBase.Columns("VarAumCod15")
            Me.dcVarAumVal15 = MyBase.Columns("VarAumVal15")
            Me.dcVarAumCod16 = MyBase.Columns("VarAumCod16")
            Me.dcVarAumVal16 = MyBase.Columns("VarAumVal16")
            Me.dcVarAumCod17 = MyBase.Columns("VarAumCod17")
            Me.dcVarAumVal17 = MyBase.Columns("VarAumVal17")
            Me.dcVarAumCod18 = MyBase.Columns("VarAumCod18")
            Me.dcVarAumVal18 = MyBase.Columns("VarAumVal18")
            Me.dcVarAumCod19 = MyBase.Columns("VarAumCod19")
            Me.dcVarAumVal19 = MyBase.Columns("VarAumVal19")
            Me.dcVarAumCod20 = MyBase.Columns("VarAumCod20")
            Me.dcVarAumVal20 = MyBase.Columns("VarAumVal20")
            Me.dcVarAumCod21 = MyBase.Columns("VarAumCod21")
            Me.dcVarAumVal21 = MyBase.Columns("VarAumVal21")
            Me.dcVarAumCod22 = MyBase.Columns("VarAumCod22")
            Me.dcVarAumVal22 = MyBase.Columns("VarAumVal22")
            Me.dcVarAumCod23 = MyBase.Columns("VarAumCod23")
            Me.dcVarAumVal23 = MyBase.Columns("VarAumVal23")
            Me.dcVarAumCod24 = MyBase.Columns("VarAumCod24")
            Me.dcVarAumVal24 = MyBase.Columns("VarAumVal24")
            Me.dcVarAumCod25 = MyBase.Columns("VarAumCod25")
            Me.dcVarAumVal25 = MyBase.Columns("VarAumVal25")
            Me.dcVarAumCod26 = MyBase.Columns("VarAumCod26")
            Me.dcVarAumVal26 = MyBase.Columns("VarAumVal26")
            Me.dcVarAumCod27 = MyBase.Columns("VarAumCod27")
            Me.dcVarAumVal27 = MyBase.Columns("VarAumVal27")
            Me.dcFC20 = MyBase.Columns("FC20")
            Me.dcFC21 = MyBase.Columns("FC21")
            Me.dcFC22 = MyBase.Columns("FC22")
            Me.dcFC23 = MyBase.Columns("FC23")
            Me.dcFC24AltreSp = MyBase.Columns("FC24AltreSp")
            Me.dcFC24c1 = MyBase.Columns("FC24c1")
            Me.dcFC24c2 = MyBase.Columns("FC24c2")
            Me.dcFC24 = MyBase.Columns("FC24")
            Me.dcFC25 = MyBase.Columns("FC25")
            Me.dcFC26c1 = MyBase.Columns("FC26c1")
            Me.dcFC26 = MyBase.Columns("FC26")
            Me.dcFC27c1 = MyBase.Columns("FC27c1")
            Me.dcFC27c2 = MyBase.Columns("FC27c2")
            Me.dcFC27 = MyBase.Columns("FC27")
            Me.dcFC28 = MyBase.Columns("FC28")
            Me.dcFC29 = MyBase.Columns("FC29")
            Me.dcVarDimCod01 = MyBase.Columns("VarDimCod01")
            Me.dcVarDimVal01 = MyBase.Columns("VarDimVal01")
            Me.dcVarDimCod02 = MyBase.Columns("VarDimCod02")
            Me.dcVarDimVal02 = MyBase.Columns("VarDimVal02")
            Me.dcVarDimCod03 = MyBase.Columns("VarDimCod03")
            Me.dcVarDimVal03 = MyBase.Columns("VarDimVal03")
            Me.dcVarDimCod04 = MyBase.Columns("VarDimCod04")
            Me.dcVarDimVal04 = MyBase.Columns("VarDimVal04")
            Me.dcVarDimCod05 = MyBase.Columns("VarDimCod05")
            Me.dcVarDimVal05 = MyBase.Columns("VarDimVal05")
            Me.dcVarDimCod06 = MyBase.Columns("VarDimCod06")
            Me.dcVarDimVal06 = MyBase.Columns("VarDimVal06")
            Me.dcVarDimCod07 = MyBase.Columns("VarDimCod07")
            Me.dcVarDimVal07 = MyBase.Columns("VarDimVal07")
            Me.dcVarDimCod08 = MyBase.Columns("VarDimCod08")
            Me.dcVarDimVal08 = MyBase.Columns("VarDimVal08")
            Me.dcVarDimCod09 = MyBase.Columns("VarDimCod09")
            Me.dcVarDimVal09 = MyBase.Columns("VarDimVal09")
            Me.dcVarDimCod10 = MyBase.Columns("VarDimCod10")
            Me.dcVarDimVal10 = MyBase.Columns("VarDimVal10")
            Me.dcVarDimCod11 = MyBase.Columns("VarDimCod11")
            Me.dcVarDimVal11 = MyBase.Columns("VarDimVal11")
            Me.dcVarDimCod12 = MyBase.Columns("VarDimCod12")
            Me.dcVarDimVal12 = MyBase.Columns("VarDimVal12")
            Me.dcVarDimCod13 = MyBase.Columns("VarDimCod13")
            Me.dcVarDimVal13 = MyBase.Columns("VarDimVal13")
            Me.dcVarDimCod14 = MyBase.Columns("VarDimCod14")
            Me.dcVarDimVal14 = MyBase.Columns("VarDimVal14")
            Me.dcVarDimCod15 = MyBase.Columns("VarDimCod15")
            Me.dcVarDimVal15 = MyBase.Columns("VarDimVal15")
            Me.dcVarDimCod16 = MyBase.Columns("VarDimCod16")
            Me.dcVarDimVal16 = MyBase.Columns("VarDimVal16")
            Me.dcVarDimCod17 = MyBase.Columns("VarDimCod17")
            Me.dcVarDimVal17 = MyBase.Columns("VarDimVal17")
            Me.dcVarDimCod18 = MyBase.Columns("VarDimCod18")
            Me.dcVarDimVal18 = MyBase.Columns("VarDimVal18")
            Me.dcVarDimCod19 = MyBase.Columns("VarDimCod19")
            Me.dcVarDimVal19 = MyBase.Columns("VarDimVal19")
            Me.dcVarDimCod20 = MyBase.Columns("VarDimCod20")
            Me.dcVarDimVal20 = MyBase.Columns("VarDimVal20")
            Me.dcVarDimCod21 = MyBase.Columns("VarDimCod21")
            Me.dcVarDimVal21 = MyBase.Columns("VarDimVal21")
            Me.dcVarDimCod22 = MyBase.Columns("VarDimCod22")
            Me.dcVarDimVal22 = MyBase.Columns("VarDimVal22")
            Me.dcVarDimCod23 = MyBase.Columns("VarDimCod23")
            Me.dcVarDimVal23 = MyBase.Columns("VarDimVal23")
            Me.dcVarDimCod24 = MyBase.Columns("VarDimCod24")
            Me.dcVarDimVal24 = MyBase.Columns("VarDimVal24")
            Me.dcVarDimCod25 = MyBase.Columns("VarDimCod25")
            Me.dcVarDimVal25 = MyBase.Columns("VarDimVal25")
            Me.dcVarDimCod26 = MyBase.Columns("VarDimCod26")
            Me.dcVarDimVal26 = MyBase.Columns("VarDimVal26")
            Me.dcVarDimCod27 = MyBase.Columns("VarDimCod27")
            Me.dcVarDimVal27 = MyBase.Columns("VarDimVal27")
            Me.dcFC31 = MyBase.Columns("FC31")
            Me.dcFC32 = MyBase.Columns("FC32")
            Me.dcFC33 = MyBase.Columns("FC33")
            Me.dcFC34 = MyBase.Columns("FC34")
            Me.dcFC35 = MyBase.Columns("FC35")
            Me.dcFC36PerdLim = MyBase.Columns("FC36PerdLim")
            Me.dcFC36PerdPiena = MyBase.Columns("FC36PerdPiena")
            Me.dcFC36 = MyBase.Columns("FC36")
            Me.dcFC37 = MyBase.Columns("FC37")
            Me.dcFC38Perd = MyBase.Columns("FC38Perd")
            Me.dcFC38 = MyBase.Columns("FC38")
            Me.dcFC39 = MyBase.Columns("FC39")
            Me.dcCalcPerd = MyBase.Columns("CalcPerd")
            Me.dcPerdMisLim = MyBase.Columns("PerdMisLim")
            Me.dcPerdMisPiena = MyBase.Columns("PerdMisPiena")
            Me.dcFC40c1 = MyBase.Columns("FC40c1")
            Me.dcFC40c2 = MyBase.Columns("FC40c2")
            Me.dcFC41c1 = MyBase.Columns("FC41c1")
            Me.dcFC41c2 = MyBase.Columns("FC41c2")
            Me.dcFC71c1 = MyBase.Columns("FC71c1")
            Me.dcFC71c2 = MyBase.Columns("FC71c2")
            Me.dcFC71c3 = MyBase.Columns("FC71c3")
            Me.dcFC71c4 = MyBase.Columns("FC71c4")
            Me.dcFC71c5 = MyBase.Columns("FC71c5")
            Me.dcFC71c6 = MyBase.Columns("FC71c6")
            Me.dcFC72c1 = MyBase.Columns("FC72c1")
            Me.dcFC72c2 = MyBase.Columns("FC72c2")
            Me.dcFC72c3 = MyBase.Columns("FC72c3")
            Me.dcFC72c4 = MyBase.Columns("FC72c4")
            Me.dcFC72c5 = MyBase.Columns("FC72c5")
            Me.dcFC72c6 = MyBase.Columns("FC72c6")
            Me.dcFC72c7 = MyBase.Columns("FC72c7")
            Me.dcFC73 = MyBase.Columns("FC73")
            Me.dcFC74c1 = MyBase.Columns("FC74c1")
            Me.dcFC74c2 = MyBase.Columns("FC74c2")
            Me.dcFC75c1 = MyBase.Columns("FC75c1")
            Me.dcFC75c2 = MyBase.Columns("FC75c2")
            Me.dcFC75c3 = MyBase.Columns("FC75c3")
            Me.dcFC75c4 = MyBase.Columns("FC75c4")
            Me.dcBarrConfA = MyBase.Columns("BarrConfA")
            Me.dcBarrCongruiA = MyBase.Columns("BarrCongruiA")
            Me.dcDatPeriziaA = MyBase.Columns("DatPeriziaA")
            Me.dcCognomeAttA = MyBase.Columns("CognomeAttA")
            Me.dcNomeAttA = MyBase.Columns("NomeAttA")
            Me.dcCodFisAttA = MyBase.Columns("CodFisAttA")
            Me.dcNumFCFiglio = MyBase.Columns("NumFCFiglio")
            Me.dcFC73c1 = MyBase.Columns("FC73c1")
            Me.dcFC73c2 = MyBase.Columns("FC73c2")
            Me.dcFC73c3 = MyBase.Columns("FC73c3")
            Me.dcFC73c4 = MyBase.Columns("FC73c4")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class

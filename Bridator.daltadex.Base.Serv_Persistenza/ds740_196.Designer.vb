Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_196
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_196 As _740_196DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (schema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            If (Not (ds.Tables("740_196")) Is Nothing) Then
                MyBase.Tables.Add(New _740_196DataTable(ds.Tables("740_196")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars() 
        Me.dt740_196 = CType(MyBase.Tables("740_196"),_740_196DataTable)
        If (Not (Me.dt740_196) Is Nothing) Then
            Me.dt740_196.InitVars
        End If
    End Sub
    
    Private Sub InitClass() 
        Me.DataSetName = "ds740_196"
        Me.EnforceConstraints = true
        Me.dt740_196 = New _740_196DataTable()
        MyBase.Tables.Add(Me.dt740_196)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean 
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean 
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In MyBase.Tables
            If object.Equals(dt.GetType(),objtype) Then
                Return ctype(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_196() As _740_196DataTable
        Get
            Return Me.dt740_196
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_196 = CType(MyBase.Clone,ds740_196)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_196DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcCodOnere As Global.System.Data.DataColumn
        
        Private dcOnereDic As Global.System.Data.DataColumn
        
        Private dcOnereSpe As Global.System.Data.DataColumn
        
        Private dcAltriOneri As Global.System.Data.DataColumn
        
        Private dcAltriOneriSC As Global.System.Data.DataColumn
        
        Private dcDetr36RK As Global.System.Data.DataColumn
        
        Private dcBarCost As Global.System.Data.DataColumn
        
        Private dcCostRK As Global.System.Data.DataColumn
        
        Private dcOneri41RK As Global.System.Data.DataColumn
        
        Private dcOneri22RK As Global.System.Data.DataColumn
        
        Private dcOneri23RK As Global.System.Data.DataColumn
        
        Private dcOneri24RK As Global.System.Data.DataColumn
        
        Private dcOneri26RK As Global.System.Data.DataColumn
        
        Private dcOneri27RK As Global.System.Data.DataColumn
        
        Private dcTotaleSpet As Global.System.Data.DataColumn
        
        Private dcRettaFiglio As Global.System.Data.DataColumn
        
        Private dcPercRettaFiglio As Global.System.Data.DataColumn
        
        Private dcCodFisFiglio As Global.System.Data.DataColumn
        
        Private dcDatNasFiglio As Global.System.Data.DataColumn
        
        Private dcCopyTipo As Global.System.Data.DataColumn
        
        Private dcSpeseInt As Global.System.Data.DataColumn
        
        Private dcAliSpeInt As Global.System.Data.DataColumn
        
        Private dcCalcEC18 As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa As Global.System.Data.DataColumn
        
        Private dcAliquota As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa_2 As Global.System.Data.DataColumn
        
        Private dcAliquota_2 As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa_3 As Global.System.Data.DataColumn
        
        Private dcAliquota_3 As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa_4 As Global.System.Data.DataColumn
        
        Private dcAliquota_4 As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa_5 As Global.System.Data.DataColumn
        
        Private dcAliquota_5 As Global.System.Data.DataColumn
        
        Private dcBar50 As Global.System.Data.DataColumn
        
        Private dcDetr50RK As Global.System.Data.DataColumn
        
        Private dcP8RO As Global.System.Data.DataColumn
        
        Private dcP8CalcTotInt As Global.System.Data.DataColumn
        
        Private dcP8NoAbPrinc As Global.System.Data.DataColumn
        
        Private dcP8CostoAcqImmo As Global.System.Data.DataColumn
        
        Private dcP8CapitaleMutuo As Global.System.Data.DataColumn
        
        Private dcP8InteressiPagati As Global.System.Data.DataColumn
        
        Private dcP8OneriAccessori As Global.System.Data.DataColumn
        
        Private dcP8MutuoContr As Global.System.Data.DataColumn
        
        Private dcP8Man As Global.System.Data.DataColumn
        
        Private dcP8Ali As Global.System.Data.DataColumn
        
        Private dcP8_Calc As Global.System.Data.DataColumn
        
        Private dcP8BCalcTotInt As Global.System.Data.DataColumn
        
        Private dcP8BNoAbPrinc As Global.System.Data.DataColumn
        
        Private dcP8BCostoAcqImmo As Global.System.Data.DataColumn
        
        Private dcP8BCapitaleMutuo As Global.System.Data.DataColumn
        
        Private dcP8BInteressiPagati As Global.System.Data.DataColumn
        
        Private dcP8BOneriAccessori As Global.System.Data.DataColumn
        
        Private dcP8BMutuoContr As Global.System.Data.DataColumn
        
        Private dcP8BMan As Global.System.Data.DataColumn
        
        Private dcP8BAli As Global.System.Data.DataColumn
        
        Private dcP8B_Calc As Global.System.Data.DataColumn
        
        Private dcP8_NumIns As Global.System.Data.DataColumn
        
        Private dcP9RK As Global.System.Data.DataColumn
        
        Private dcCalcP9 As Global.System.Data.DataColumn
        
        Private dcP9IntPagati As Global.System.Data.DataColumn
        
        Private dcP9CapMuto As Global.System.Data.DataColumn
        
        Private dcP9SpRistr As Global.System.Data.DataColumn
        
        Private dcP9SpAnniPrec As Global.System.Data.DataColumn
        
        Private dcP9TotInt As Global.System.Data.DataColumn
        
        Private dcP9Oneri As Global.System.Data.DataColumn
        
        Private dcP9Ali As Global.System.Data.DataColumn
        
        Private dcP10IntPagati As Global.System.Data.DataColumn
        
        Private dcP10CapMuto As Global.System.Data.DataColumn
        
        Private dcP10SpRistr As Global.System.Data.DataColumn
        
        Private dcP10SpAnniPrec As Global.System.Data.DataColumn
        
        Private dcP10CapRimb As Global.System.Data.DataColumn
        
        Private dcP10CapNewMutuo As Global.System.Data.DataColumn
        
        Private dcP10Oneri As Global.System.Data.DataColumn
        
        Private dcCalcP10 As Global.System.Data.DataColumn
        
        Private dcP10TotInt As Global.System.Data.DataColumn
        
        Private dcP10Ali As Global.System.Data.DataColumn
        
        Private dcP10Calc As Global.System.Data.DataColumn
        
        Private dcP10Det As Global.System.Data.DataColumn
        
        Private dcP10BIntPagati As Global.System.Data.DataColumn
        
        Private dcP10BCapMuto As Global.System.Data.DataColumn
        
        Private dcP10BSpRistr As Global.System.Data.DataColumn
        
        Private dcP10BSpAnniPrec As Global.System.Data.DataColumn
        
        Private dcP10BCapRimb As Global.System.Data.DataColumn
        
        Private dcP10BCapNewMutuo As Global.System.Data.DataColumn
        
        Private dcP10BOneri As Global.System.Data.DataColumn
        
        Private dcCalcP10B As Global.System.Data.DataColumn
        
        Private dcP10BTotInt As Global.System.Data.DataColumn
        
        Private dcP10BAli As Global.System.Data.DataColumn
        
        Private dcP10BCalc As Global.System.Data.DataColumn
        
        Private dcP10BDet As Global.System.Data.DataColumn
        
        Private dcP10_NumIns As Global.System.Data.DataColumn
        
        Private dcP11RK As Global.System.Data.DataColumn
        
        Private dcP36PremiV As Global.System.Data.DataColumn
        
        Private dcP36ImportoDetr As Global.System.Data.DataColumn
        
        Private dcP38PremiD As Global.System.Data.DataColumn
        
        Private dcP38ImportoDetr As Global.System.Data.DataColumn
        
        Private dcP39PremiR As Global.System.Data.DataColumn
        
        Private dcP39ImportoDetr As Global.System.Data.DataColumn
        
        Private dcP14Spese As Global.System.Data.DataColumn
        
        Private dcP14Aliq As Global.System.Data.DataColumn
        
        Private dcP15Imp1 As Global.System.Data.DataColumn
        
        Private dcP15Perc1 As Global.System.Data.DataColumn
        
        Private dcP15Imp2 As Global.System.Data.DataColumn
        
        Private dcP15Perc2 As Global.System.Data.DataColumn
        
        Private dcOnereDic2041 As Global.System.Data.DataColumn
        
        Private dcOnereSpe2041 As Global.System.Data.DataColumn
        
        Private dcOneri2041RK As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcProCodFis As Global.System.Data.DataColumn
        
        Private dcProStato As Global.System.Data.DataColumn
        
        Private dcOneri20RK As Global.System.Data.DataColumn
        
        Private dcOneri42DaSC As Global.System.Data.DataColumn
        
        Private dcNumFam As Global.System.Data.DataColumn
        
        Private dcSpeMaxTeo As Global.System.Data.DataColumn
        
        Private dcCalcSpeMaxTeo As Global.System.Data.DataColumn
        
        Private dcP12SpesaFiglio As Global.System.Data.DataColumn
        
        Private dcP12Perc As Global.System.Data.DataColumn
        
        Private dcP12SpesaCFFiglio As Global.System.Data.DataColumn
        
        Private dcP16TotSpesa As Global.System.Data.DataColumn
        
        Private dcP16Perc As Global.System.Data.DataColumn
        
        Private dcP16CodFiscale As Global.System.Data.DataColumn
        
        Private dcP16DatNas As Global.System.Data.DataColumn
        
        Private dcSpeAccoIrpef As Global.System.Data.DataColumn
        
        Private dcOneri71RO As Global.System.Data.DataColumn
        
        Private dcOneri76RO As Global.System.Data.DataColumn
        
        Private dcP40TotSpesa As Global.System.Data.DataColumn
        
        Private dcP40Perc As Global.System.Data.DataColumn
        
        Private dcImportoxZoom As Global.System.Data.DataColumn
        
        Private dcSpesaDetraibile As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New()
            MyBase.New("740_196")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO" + "-"+"2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO"+"-"+"2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars() 
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodOnere = MyBase.Columns("CodOnere")
            Me.dcOnereDic = MyBase.Columns("OnereDic")
            Me.dcOnereSpe = MyBase.Columns("OnereSpe")
            Me.dcAltriOneri = MyBase.Columns("AltriOneri")
            Me.dcAltriOneriSC = MyBase.Columns("AltriOneriSC")
            Me.dcDetr36RK = MyBase.Columns("Detr36RK")
            Me.dcBarCost = MyBase.Columns("BarCost")
            Me.dcCostRK = MyBase.Columns("CostRK")
            Me.dcOneri41RK = MyBase.Columns("Oneri41RK")
            Me.dcOneri22RK = MyBase.Columns("Oneri22RK")
            Me.dcOneri23RK = MyBase.Columns("Oneri23RK")
            Me.dcOneri24RK = MyBase.Columns("Oneri24RK")
            Me.dcOneri26RK = MyBase.Columns("Oneri26RK")
            Me.dcOneri27RK = MyBase.Columns("Oneri27RK")
            Me.dcTotaleSpet = MyBase.Columns("TotaleSpet")
            Me.dcRettaFiglio = MyBase.Columns("RettaFiglio")
            Me.dcPercRettaFiglio = MyBase.Columns("PercRettaFiglio")
            Me.dcCodFisFiglio = MyBase.Columns("CodFisFiglio")
            Me.dcDatNasFiglio = MyBase.Columns("DatNasFiglio")
            Me.dcCopyTipo = MyBase.Columns("CopyTipo")
            Me.dcSpeseInt = MyBase.Columns("SpeseInt")
            Me.dcAliSpeInt = MyBase.Columns("AliSpeInt")
            Me.dcCalcEC18 = MyBase.Columns("CalcEC18")
            Me.dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcTotaleSpesa_2 = MyBase.Columns("TotaleSpesa_2")
            Me.dcAliquota_2 = MyBase.Columns("Aliquota_2")
            Me.dcTotaleSpesa_3 = MyBase.Columns("TotaleSpesa_3")
            Me.dcAliquota_3 = MyBase.Columns("Aliquota_3")
            Me.dcTotaleSpesa_4 = MyBase.Columns("TotaleSpesa_4")
            Me.dcAliquota_4 = MyBase.Columns("Aliquota_4")
            Me.dcTotaleSpesa_5 = MyBase.Columns("TotaleSpesa_5")
            Me.dcAliquota_5 = MyBase.Columns("Aliquota_5")
            Me.dcBar50 = MyBase.Columns("Bar50")
            Me.dcDetr50RK = MyBase.Columns("Detr50RK")
            Me.dcP8RO = MyBase.Columns("P8RO")
            Me.dcP8CalcTotInt = MyBase.Columns("P8CalcTotInt")
            Me.dcP8NoAbPrinc = MyBase.Columns("P8NoAbPrinc")
            Me.dcP8CostoAcqImmo = MyBase.Columns("P8CostoAcqImmo")
            Me.dcP8CapitaleMutuo = MyBase.Columns("P8CapitaleMutuo")
            Me.dcP8InteressiPagati = MyBase.Columns("P8InteressiPagati")
            Me.dcP8OneriAccessori = MyBase.Columns("P8OneriAccessori")
            Me.dcP8MutuoContr = MyBase.Columns("P8MutuoContr")
            Me.dcP8Man = MyBase.Columns("P8Man")
            Me.dcP8Ali = MyBase.Columns("P8Ali")
            Me.dcP8_Calc = MyBase.Columns("P8_Calc")
            Me.dcP8BCalcTotInt = MyBase.Columns("P8BCalcTotInt")
            Me.dcP8BNoAbPrinc = MyBase.Columns("P8BNoAbPrinc")
            Me.dcP8BCostoAcqImmo = MyBase.Columns("P8BCostoAcqImmo")
            Me.dcP8BCapitaleMutuo = MyBase.Columns("P8BCapitaleMutuo")
            Me.dcP8BInteressiPagati = MyBase.Columns("P8BInteressiPagati")
            Me.dcP8BOneriAccessori = MyBase.Columns("P8BOneriAccessori")
            Me.dcP8BMutuoContr = MyBase.Columns("P8BMutuoContr")
            Me.dcP8BMan = MyBase.Columns("P8BMan")
            Me.dcP8BAli = MyBase.Columns("P8BAli")
            Me.dcP8B_Calc = MyBase.Columns("P8B_Calc")
            Me.dcP8_NumIns = MyBase.Columns("P8_NumIns")
            Me.dcP9RK = MyBase.Columns("P9RK")
            Me.dcCalcP9 = MyBase.Columns("CalcP9")
            Me.dcP9IntPagati = MyBase.Columns("P9IntPagati")
            Me.dcP9CapMuto = MyBase.Columns("P9CapMuto")
            Me.dcP9SpRistr = MyBase.Columns("P9SpRistr")
            Me.dcP9SpAnniPrec = MyBase.Columns("P9SpAnniPrec")
            Me.dcP9TotInt = MyBase.Columns("P9TotInt")
            Me.dcP9Oneri = MyBase.Columns("P9Oneri")
            Me.dcP9Ali = MyBase.Columns("P9Ali")
            Me.dcP10IntPagati = MyBase.Columns("P10IntPagati")
            Me.dcP10CapMuto = MyBase.Columns("P10CapMuto")
            Me.dcP10SpRistr = MyBase.Columns("P10SpRistr")
            Me.dcP10SpAnniPrec = MyBase.Columns("P10SpAnniPrec")
            Me.dcP10CapRimb = MyBase.Columns("P10CapRimb")
            Me.dcP10CapNewMutuo = MyBase.Columns("P10CapNewMutuo")
            Me.dcP10Oneri = MyBase.Columns("P10Oneri")
            Me.dcCalcP10 = MyBase.Columns("CalcP10")
            Me.dcP10TotInt = MyBase.Columns("P10TotInt")
            Me.dcP10Ali = MyBase.Columns("P10Ali")
            Me.dcP10Calc = MyBase.Columns("P10Calc")
            Me.dcP10Det = MyBase.Columns("P10Det")
            Me.dcP10BIntPagati = MyBase.Columns("P10BIntPagati")
            Me.dcP10BCapMuto = MyBase.Columns("P10BCapMuto")
            Me.dcP10BSpRistr = MyBase.Columns("P10BSpRistr")
            Me.dcP10BSpAnniPrec = MyBase.Columns("P10BSpAnniPrec")
            Me.dcP10BCapRimb = MyBase.Columns("P10BCapRimb")
            Me.dcP10BCapNewMutuo = MyBase.Columns("P10BCapNewMutuo")
            Me.dcP10BOneri = MyBase.Columns("P10BOneri")
            Me.dcCalcP10B = MyBase.Columns("CalcP10B")
            Me.dcP10BTotInt = MyBase.Columns("P10BTotInt")
            Me.dcP10BAli = MyBase.Columns("P10BAli")
            Me.dcP10BCalc = MyBase.Columns("P10BCalc")
            Me.dcP10BDet = MyBase.Columns("P10BDet")
            Me.dcP10_NumIns = MyBase.Columns("P10_NumIns")
            Me.dcP11RK = MyBase.Columns("P11RK")
            Me.dcP36PremiV = MyBase.Columns("P36PremiV")
            Me.dcP36ImportoDetr = MyBase.Columns("P36ImportoDetr")
            Me.dcP38PremiD = MyBase.Columns("P38PremiD")
            Me.dcP38ImportoDetr = MyBase.Columns("P38ImportoDetr")
            Me.dcP39PremiR = MyBase.Columns("P39PremiR")
            Me.dcP39ImportoDetr = MyBase.Columns("P39ImportoDetr")
            Me.dcP14Spese = MyBase.Columns("P14Spese")
            Me.dcP14Aliq = MyBase.Columns("P14Aliq")
            Me.dcP15Imp1 = MyBase.Columns("P15Imp1")
            Me.dcP15Perc1 = MyBase.Columns("P15Perc1")
            Me.dcP15Imp2 = MyBase.Columns("P15Imp2")
            Me.dcP15Perc2 = MyBase.Columns("P15Perc2")
            Me.dcOnereDic2041 = MyBase.Columns("OnereDic2041")
            Me.dcOnereSpe2041 = MyBase.Columns("OnereSpe2041")
            Me.dcOneri2041RK = MyBase.Columns("Oneri2041RK")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProCodFis = MyBase.Columns("ProCodFis")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcOneri20RK = MyBase.Columns("Oneri20RK")
            Me.dcOneri42DaSC = MyBase.Columns("Oneri42DaSC")
            Me.dcNumFam = MyBase.Columns("NumFam")
            Me.dcSpeMaxTeo = MyBase.Columns("SpeMaxTeo")
            Me.dcCalcSpeMaxTeo = MyBase.Columns("CalcSpeMaxTeo")
            Me.dcP12SpesaFiglio = MyBase.Columns("P12SpesaFiglio")
            Me.dcP12Perc = MyBase.Columns("P12Perc")
            Me.dcP12SpesaCFFiglio = MyBase.Columns("P12SpesaCFFiglio")
            Me.dcP16TotSpesa = MyBase.Columns("P16TotSpesa")
            Me.dcP16Perc = MyBase.Columns("P16Perc")
            Me.dcP16CodFiscale = MyBase.Columns("P16CodFiscale")
            Me.dcP16DatNas = MyBase.Columns("P16DatNas")
            Me.dcSpeAccoIrpef = MyBase.Columns("SpeAccoIrpef")
            Me.dcOneri71RO = MyBase.Columns("Oneri71RO")
            Me.dcOneri76RO = MyBase.Columns("Oneri76RO")
            Me.dcP40TotSpesa = MyBase.Columns("P40TotSpesa")
            Me.dcP40Perc = MyBase.Columns("P40Perc")
            Me.dcImportoxZoom = MyBase.Columns("ImportoxZoom")
            Me.dcSpesaDetraibile = MyBase.Columns("SpesaDetraibile")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class

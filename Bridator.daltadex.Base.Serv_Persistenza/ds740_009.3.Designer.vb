Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
        
    Partial Public Class _740_009DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property P57_ImportoC2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_ImportoC2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImpoRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_ImpoRata
            End Get
        End Property
        
        Public ReadOnly Property P57_NRata_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_NRata_2
            End Get
        End Property
        
        Public ReadOnly Property P57_SpeArredo_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_SpeArredo_2
            End Get
        End Property
        
        Public ReadOnly Property P57_Perc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_Perc_2
            End Get
        End Property
        
        Public ReadOnly Property P57_Importo_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_Importo_2
            End Get
        End Property
        
        Public ReadOnly Property P57_Calc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_Calc_2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImportoC2_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_ImportoC2_2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImpoRata_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_ImpoRata_2
            End Get
        End Property
        
        Public ReadOnly Property P57_TotRateModColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_TotRateMod
            End Get
        End Property
        
        Public ReadOnly Property P57TotRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57TotRate
            End Get
        End Property
        
        Public ReadOnly Property P58_SpeseCalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP58_SpeseCalc
            End Get
        End Property
        
        Public ReadOnly Property P58_35AnniColumn() As System.Data.DataColumn
            Get
                Return Me.dcP58_35Anni
            End Get
        End Property
        
        Public ReadOnly Property P58_SpeArredoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP58_SpeArredo
            End Get
        End Property
        
        Public ReadOnly Property P58_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcP58_Perc
            End Get
        End Property
        
        Public ReadOnly Property P58_ImportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP58_Importo
            End Get
        End Property
        
        Public ReadOnly Property E58_ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcE58_ImpRata
            End Get
        End Property
        
        Public ReadOnly Property P59_NRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcP59_NRata
            End Get
        End Property
        
        Public ReadOnly Property P59_ImportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP59_Importo
            End Get
        End Property
        
        Public ReadOnly Property E59_ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcE59_ImpRata
            End Get
        End Property
        
        Public ReadOnly Property P59_ImportoRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcP59_ImportoRata
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRateC1Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRateC1
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRateC2Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRateC2
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRateC3Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRateC3
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRateC4Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRateC4
            End Get
        End Property
        
        Public ReadOnly Property NumIns_SezIVColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_SezIV
            End Get
        End Property
        
        Public ReadOnly Property P65Rata50Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata50
            End Get
        End Property
        
        Public ReadOnly Property P65Rata55Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata55
            End Get
        End Property
        
        Public ReadOnly Property P65Rata65Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata65
            End Get
        End Property
        
        Public ReadOnly Property P65Rata70Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata70
            End Get
        End Property
        
        Public ReadOnly Property P65Rata75Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata75
            End Get
        End Property
        
        Public ReadOnly Property P65Rata80Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata80
            End Get
        End Property
        
        Public ReadOnly Property P65Rata85Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata85
            End Get
        End Property
        
        Public ReadOnly Property P65Rata90Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata90
            End Get
        End Property
        
        Public ReadOnly Property P65Rata110Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata110
            End Get
        End Property
        
        Public ReadOnly Property P65Rata60Column() As System.Data.DataColumn
            Get
                Return Me.dcP65Rata60
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione50Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione50
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione55Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione55
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione65Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione65
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione70Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione70
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione75Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione75
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione80Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione80
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione85Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione85
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione90Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione90
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione110Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione110
            End Get
        End Property
        
        Public ReadOnly Property P66Detrazione60Column() As System.Data.DataColumn
            Get
                Return Me.dcP66Detrazione60
            End Get
        End Property
        
        Public ReadOnly Property P66TotDetrazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcP66TotDetrazione
            End Get
        End Property
        
        Public ReadOnly Property P71TipologiaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc
            End Get
        End Property
        
        Public ReadOnly Property P71PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc
            End Get
        End Property
        
        Public ReadOnly Property P71CanoneColumn() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone
            End Get
        End Property
        
        Public ReadOnly Property P71Tipologia2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia2
            End Get
        End Property
        
        Public ReadOnly Property P71Giorni2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni2
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalc2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc2
            End Get
        End Property
        
        Public ReadOnly Property P71Perc2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc2
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalc2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc2
            End Get
        End Property
        
        Public ReadOnly Property P71Canone2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone2
            End Get
        End Property
        
        Public ReadOnly Property P71Tipologia3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia3
            End Get
        End Property
        
        Public ReadOnly Property P71Giorni3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni3
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalc3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc3
            End Get
        End Property
        
        Public ReadOnly Property P71Perc3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc3
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalc3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc3
            End Get
        End Property
        
        Public ReadOnly Property P71Canone3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone3
            End Get
        End Property
        
        Public ReadOnly Property P71Tipologia4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia4
            End Get
        End Property
        
        Public ReadOnly Property P71Giorni4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni4
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalc4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc4
            End Get
        End Property
        
        Public ReadOnly Property P71Perc4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc4
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalc4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc4
            End Get
        End Property
        
        Public ReadOnly Property P71Canone4Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone4
            End Get
        End Property
        
        Public ReadOnly Property P71Tipologia5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia5
            End Get
        End Property
        
        Public ReadOnly Property P71Giorni5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni5
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalc5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc5
            End Get
        End Property
        
        Public ReadOnly Property P71Perc5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc5
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalc5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc5
            End Get
        End Property
        
        Public ReadOnly Property P71Canone5Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone5
            End Get
        End Property
        
        Public ReadOnly Property P71Tipologia6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipologia6
            End Get
        End Property
        
        Public ReadOnly Property P71Giorni6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Giorni6
            End Get
        End Property
        
        Public ReadOnly Property P71GiorniCalc6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71GiorniCalc6
            End Get
        End Property
        
        Public ReadOnly Property P71Perc6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Perc6
            End Get
        End Property
        
        Public ReadOnly Property P71PercCalc6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71PercCalc6
            End Get
        End Property
        
        Public ReadOnly Property P71Canone6Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Canone6
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P71Column() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_P71
            End Get
        End Property
        
        Public ReadOnly Property P72Giorni1Column() As System.Data.DataColumn
            Get
                Return Me.dcP72Giorni1
            End Get
        End Property
        
        Public ReadOnly Property P72Giorni2Column() As System.Data.DataColumn
            Get
                Return Me.dcP72Giorni2
            End Get
        End Property
        
        Public ReadOnly Property P72PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcP72Perc
            End Get
        End Property
        
        Public ReadOnly Property P72PercCalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP72PercCalc
            End Get
        End Property
        
        Public ReadOnly Property P72Giorni1_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP72Giorni1_2
            End Get
        End Property
        
        Public ReadOnly Property P72Giorni2_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP72Giorni2_2
            End Get
        End Property
        
        Public ReadOnly Property P72Perc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP72Perc_2
            End Get
        End Property
        
        Public ReadOnly Property P72PercCalc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP72PercCalc_2
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P72Column() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_P72
            End Get
        End Property
        
        Public ReadOnly Property P73EttariColumn() As System.Data.DataColumn
            Get
                Return Me.dcP73Ettari
            End Get
        End Property
        
        Public ReadOnly Property P73SP_ROIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcP73SP_ROII
            End Get
        End Property
        
        Public ReadOnly Property P73Column() As System.Data.DataColumn
            Get
                Return Me.dcP73
            End Get
        End Property
        
        Public ReadOnly Property P73CalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP73Calc
            End Get
        End Property
        
        Public ReadOnly Property P80NumInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80NumIns
            End Get
        End Property
        
        Public ReadOnly Property P80ParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80ParIva
            End Get
        End Property
        
        Public ReadOnly Property P80CodIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80CodId
            End Get
        End Property
        
        Public ReadOnly Property P80TipoInvColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80TipoInv
            End Get
        End Property
        
        Public ReadOnly Property P80AmmInvColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmInv
            End Get
        End Property
        
        Public ReadOnly Property P80CodiceColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80Codice
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetr
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetr50Column() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetr50
            End Get
        End Property
        
        Public ReadOnly Property P80TotDetrColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80TotDetr
            End Get
        End Property
        
        Public ReadOnly Property P80TotDetr50Column() As System.Data.DataColumn
            Get
                Return Me.dcP80TotDetr50
            End Get
        End Property
        
        Public ReadOnly Property P80InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80Interessi
            End Get
        End Property
        
        Public ReadOnly Property P80DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80Detraz
            End Get
        End Property
        
        Public ReadOnly Property P80EccedColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80Ecced
            End Get
        End Property
        
        Public ReadOnly Property P80ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80Provenienza
            End Get
        End Property
        
        Public ReadOnly Property P80ProStatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80ProStato
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrCod1Column() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetrCod1
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrCod2Column() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetrCod2
            End Get
        End Property
        
        Public ReadOnly Property P82Column() As System.Data.DataColumn
            Get
                Return Me.dcP82
            End Get
        End Property
        
        Public ReadOnly Property P83Cod_1Column() As System.Data.DataColumn
            Get
                Return Me.dcP83Cod_1
            End Get
        End Property
        
        Public ReadOnly Property P83Dic_1Column() As System.Data.DataColumn
            Get
                Return Me.dcP83Dic_1
            End Get
        End Property
        
        Public ReadOnly Property P83_1Column() As System.Data.DataColumn
            Get
                Return Me.dcP83_1
            End Get
        End Property
        
        Public ReadOnly Property P83Cod_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP83Cod_2
            End Get
        End Property
        
        Public ReadOnly Property P83Dic_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP83Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P83_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP83_2
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P83Column() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_P83
            End Get
        End Property
        
        Public ReadOnly Property P90_CodiceColumn() As System.Data.DataColumn
            Get
                Return Me.dcP90_Codice
            End Get
        End Property
        
        Public ReadOnly Property P90_ImportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP90_Importo
            End Get
        End Property
        
        Public ReadOnly Property P90_NumInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcP90_NumIns
            End Get
        End Property
        
        Public ReadOnly Property P91_ImportoC1Column() As System.Data.DataColumn
            Get
                Return Me.dcP91_ImportoC1
            End Get
        End Property
        
        Public ReadOnly Property P91_ImportoC2Column() As System.Data.DataColumn
            Get
                Return Me.dcP91_ImportoC2
            End Get
        End Property
        
        Public ReadOnly Property P91_ImportoC3Column() As System.Data.DataColumn
            Get
                Return Me.dcP91_ImportoC3
            End Get
        End Property
        
        Public ReadOnly Property P91_ImportoC4Column() As System.Data.DataColumn
            Get
                Return Me.dcP91_ImportoC4
            End Get
        End Property
        
        Public ReadOnly Property PA1_NumScoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA1_NumSco
            End Get
        End Property
        
        Public ReadOnly Property PA1_ImportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA1_Importo
            End Get
        End Property
        
        Public ReadOnly Property PA1_NumFatColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA1_NumFat
            End Get
        End Property
        
        Public ReadOnly Property PA1_FatturaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA1_Fattura
            End Get
        End Property
        
        Public ReadOnly Property PA2NumDocColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA2NumDoc
            End Get
        End Property
        
        Public ReadOnly Property PA3_SoggPortaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA3_SoggPorta
            End Get
        End Property
        
        Public ReadOnly Property PA7_MutuoAcqColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA7_MutuoAcq
            End Get
        End Property
        
        Public ReadOnly Property PA8Column() As System.Data.DataColumn
            Get
                Return Me.dcPA8
            End Get
        End Property
        
        Public ReadOnly Property PA10Column() As System.Data.DataColumn
            Get
                Return Me.dcPA10
            End Get
        End Property
        
        Public ReadOnly Property P12Column() As System.Data.DataColumn
            Get
                Return Me.dcP12
            End Get
        End Property
        
        Public ReadOnly Property PA14Column() As System.Data.DataColumn
            Get
                Return Me.dcPA14
            End Get
        End Property
        
        Public ReadOnly Property P16Column() As System.Data.DataColumn
            Get
                Return Me.dcP16
            End Get
        End Property
        
        Public ReadOnly Property PA18Column() As System.Data.DataColumn
            Get
                Return Me.dcPA18
            End Get
        End Property
        
        Public ReadOnly Property PA25_HandColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA25_Hand
            End Get
        End Property
        
        Public ReadOnly Property P29Column() As System.Data.DataColumn
            Get
                Return Me.dcP29
            End Get
        End Property
        
        Public ReadOnly Property P33Column() As System.Data.DataColumn
            Get
                Return Me.dcP33
            End Get
        End Property
        
        Public ReadOnly Property PA_BarDocumentaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA_BarDocumenta
            End Get
        End Property
        
        Public ReadOnly Property PA_NumAutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA_NumAuto
            End Get
        End Property
        
        Public ReadOnly Property PA38Column() As System.Data.DataColumn
            Get
                Return Me.dcPA38
            End Get
        End Property
        
        Public ReadOnly Property PA39Column() As System.Data.DataColumn
            Get
                Return Me.dcPA39
            End Get
        End Property
        
        Public ReadOnly Property P40Column() As System.Data.DataColumn
            Get
                Return Me.dcP40
            End Get
        End Property
        
        Public ReadOnly Property P44Column() As System.Data.DataColumn
            Get
                Return Me.dcP44
            End Get
        End Property
        
        Public ReadOnly Property P45Column() As System.Data.DataColumn
            Get
                Return Me.dcP45
            End Get
        End Property
        
        Public ReadOnly Property P46Column() As System.Data.DataColumn
            Get
                Return Me.dcP46
            End Get
        End Property
        
        Public ReadOnly Property P47Column() As System.Data.DataColumn
            Get
                Return Me.dcP47
            End Get
        End Property
        
        Public ReadOnly Property P48Column() As System.Data.DataColumn
            Get
                Return Me.dcP48
            End Get
        End Property
        
        Public ReadOnly Property P81BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcP81Bar
            End Get
        End Property
        
        Public ReadOnly Property P14BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcP14Bar
            End Get
        End Property
        
        Public ReadOnly Property PA43Column() As System.Data.DataColumn
            Get
                Return Me.dcPA43
            End Get
        End Property
        
        Public ReadOnly Property P41RistColumn() As System.Data.DataColumn
            Get
                Return Me.dcP41Rist
            End Get
        End Property
        
        Public ReadOnly Property P41AnniColumn() As System.Data.DataColumn
            Get
                Return Me.dcP41Anni
            End Get
        End Property
        
        Public ReadOnly Property P23BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcP23Bar
            End Get
        End Property
        
        Public ReadOnly Property P32BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcP32Bar
            End Get
        End Property
        
        Public ReadOnly Property P41VerdeColumn() As System.Data.DataColumn
            Get
                Return Me.dcP41Verde
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo1Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo1
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo2Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo2
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo3Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo3
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo4Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo4
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo5Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo5
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo6Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo6
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo7Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo7
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo8Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo8
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo9Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo9
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo10Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo10
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo11Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo11
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo12Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo12
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo13Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo13
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo14Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo14
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo15Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo15
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo16Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo16
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo30Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo30
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo31Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo31
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo32Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo32
            End Get
        End Property
        
        Public ReadOnly Property P61Tipo33Column() As System.Data.DataColumn
            Get
                Return Me.dcP61Tipo33
            End Get
        End Property
        
        Public ReadOnly Property P61ImmobiliColumn() As System.Data.DataColumn
            Get
                Return Me.dcP61Immobili
            End Get
        End Property
        
        Public ReadOnly Property P71Tipo1Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipo1
            End Get
        End Property
        
        Public ReadOnly Property P71Tipo2Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipo2
            End Get
        End Property
        
        Public ReadOnly Property P71Tipo3Column() As System.Data.DataColumn
            Get
                Return Me.dcP71Tipo3
            End Get
        End Property
        
        Public ReadOnly Property P72CanoniColumn() As System.Data.DataColumn
            Get
                Return Me.dcP72Canoni
            End Get
        End Property
        
        Public ReadOnly Property PromemoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPromemo
            End Get
        End Property
        
        Public ReadOnly Property P8Tot_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP8Tot_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P15Altro_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP15Altro_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P26ONG_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP26ONG_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P26ONLUS_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP26ONLUS_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P83_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP83_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P27_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP27_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P28_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP28_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P29_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP29_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P30_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP30_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P39_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP39_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRate50Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRate50
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRate110Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRate110
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRate90Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRate90
            End Get
        End Property
        
        Public ReadOnly Property P60_TotRate70Column() As System.Data.DataColumn
            Get
                Return Me.dcP60_TotRate70
            End Get
        End Property
        
        Public ReadOnly Property P14TotCanoneMin35Column() As System.Data.DataColumn
            Get
                Return Me.dcP14TotCanoneMin35
            End Get
        End Property
        
        Public ReadOnly Property P14TotCanoneSup35Column() As System.Data.DataColumn
            Get
                Return Me.dcP14TotCanoneSup35
            End Get
        End Property
        
        Public ReadOnly Property P14CapCanoneColumn() As System.Data.DataColumn
            Get
                Return Me.dcP14CapCanone
            End Get
        End Property
        
        Public ReadOnly Property P14TotRiscatMin35Column() As System.Data.DataColumn
            Get
                Return Me.dcP14TotRiscatMin35
            End Get
        End Property
        
        Public ReadOnly Property P14TotRiscatSup35Column() As System.Data.DataColumn
            Get
                Return Me.dcP14TotRiscatSup35
            End Get
        End Property
        
        Public ReadOnly Property P14CapRiscatColumn() As System.Data.DataColumn
            Get
                Return Me.dcP14CapRiscat
            End Get
        End Property
        
        Public ReadOnly Property P26ErogTrust_IrpefColumn() As System.Data.DataColumn
            Get
                Return Me.dcP26ErogTrust_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P57ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57Provenienza
            End Get
        End Property
        
        Public ReadOnly Property P57ProCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57ProCodFis
            End Get
        End Property
        
        Public ReadOnly Property P57ProStatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57ProStato
            End Get
        End Property
        
        Public ReadOnly Property P57Provenienza_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57Provenienza_2
            End Get
        End Property
        
        Public ReadOnly Property P57ProCodFis_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57ProCodFis_2
            End Get
        End Property
        
        Public ReadOnly Property P57ProStato_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57ProStato_2
            End Get
        End Property
        
        Public ReadOnly Property P57_IdImmobileColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_IdImmobile
            End Get
        End Property
        
        Public ReadOnly Property P57_IdFabColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_IdFab
            End Get
        End Property
        
        Public ReadOnly Property P57_IdImmobile_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_IdImmobile_2
            End Get
        End Property
        
        Public ReadOnly Property P57_IdFab_2Column() As System.Data.DataColumn
            Get
                Return Me.dcP57_IdFab_2
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P59Column() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_P59
            End Get
        End Property
        
        Public ReadOnly Property P59_TotRateModColumn() As System.Data.DataColumn
            Get
                Return Me.dcP59_TotRateMod
            End Get
        End Property
        
        Public ReadOnly Property P56ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP56Provenienza
            End Get
        End Property
        
        Public ReadOnly Property P56ProStatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcP56ProStato
            End Get
        End Property
        
        Public ReadOnly Property P8Tot_Irpef_RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcP8Tot_Irpef_Rip
            End Get
        End Property
        
        Public ReadOnly Property P15Altro_Irpef_RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcP15Altro_Irpef_Rip
            End Get
        End Property
        
        Public ReadOnly Property P15Spese_RP1_RP3Column() As System.Data.DataColumn
            Get
                Return Me.dcP15Spese_RP1_RP3
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrCod3Column() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetrCod3
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrCod4Column() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetrCod4
            End Get
        End Property
        
        Public ReadOnly Property P80AmmDetrTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80AmmDetrTOT
            End Get
        End Property
        
        Public ReadOnly Property P80TotAmmInv_UltColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80TotAmmInv_Ult
            End Get
        End Property
        
        Public ReadOnly Property P80TotAmmInvColumn() As System.Data.DataColumn
            Get
                Return Me.dcP80TotAmmInv
            End Get
        End Property
        
        Public ReadOnly Property PresSuperBonus_IIIAColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresSuperBonus_IIIA
            End Get
        End Property
        
        Public ReadOnly Property SuperBonusPrec_IIIAColumn() As System.Data.DataColumn
            Get
                Return Me.dcSuperBonusPrec_IIIA
            End Get
        End Property
        
        Public ReadOnly Property PresSuperBonus_IVColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresSuperBonus_IV
            End Get
        End Property
        
        Public ReadOnly Property SuperBonusPrec_IVColumn() As System.Data.DataColumn
            Get
                Return Me.dcSuperBonusPrec_IV
            End Get
        End Property
        
        Public ReadOnly Property PresSuperBonus_IIICColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresSuperBonus_IIIC
            End Get
        End Property
        
        Public ReadOnly Property SuperBonusPrec_IIICColumn() As System.Data.DataColumn
            Get
                Return Me.dcSuperBonusPrec_IIIC
            End Get
        End Property
        
        Public ReadOnly Property PresSuperBonus_P166Column() As System.Data.DataColumn
            Get
                Return Me.dcPresSuperBonus_P166
            End Get
        End Property
        
        Public ReadOnly Property PresSuperBonus_P167Column() As System.Data.DataColumn
            Get
                Return Me.dcPresSuperBonus_P167
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSp50c2Column() As System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSp50c2
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSp50c256CColumn() As System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSp50c256C
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett345Column() As System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpett345
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett345CColumn() As System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpett345C
            End Get
        End Property
        
        Public ReadOnly Property P57_TotRP57c3NColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_TotRP57c3N
            End Get
        End Property
        
        Public ReadOnly Property P57_TotRP57c6NColumn() As System.Data.DataColumn
            Get
                Return Me.dcP57_TotRP57c6N
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSp50c256Column() As System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSp50c256
            End Get
        End Property
        
        Public ReadOnly Property PA7_MutuoAbPrincColumn() As System.Data.DataColumn
            Get
                Return Me.dcPA7_MutuoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property P08_SpesaDetraibileColumn() As System.Data.DataColumn
            Get
                Return Me.dcP08_SpesaDetraibile
            End Get
        End Property
        
        Public ReadOnly Property P08_TotIntMutuiAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcP08_TotIntMutuiAgr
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_009Row
            Get
                Return CType(Me.Rows(index),_740_009Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_009DataTable = CType(MyBase.Clone,_740_009DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_009Row() As _740_009Row
            Return CType(Me.NewRow,_740_009Row)
        End Function
        
        Public Sub Remove_740_009Row(ByVal row As _740_009Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_009Row(ByVal row As _740_009Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_009Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_009Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_009Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_009Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_009 As _740_009DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_009 = CType(Me.Table,_740_009DataTable)
        End Sub
        
    End Class
    
End Class

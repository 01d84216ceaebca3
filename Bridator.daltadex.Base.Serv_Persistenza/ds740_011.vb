Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase



    Partial Public Class _740_011DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property returns the field behind it unchanged. It has a value only after
        ''' the table's column fields are set. Row accessors depend on these properties, so a
        ''' property returning Nothing makes every read and write of that column fail.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' FLAG's getter and setter each read this property twice: once to index the cell
                ' and once to take ColumnName. The name handed to GetFieldString and SetField
                ' therefore comes from the same column that is read and written.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The DatVar accessor reads this property twice in the same way as FLAGColumn. Both the
        ''' cell index and the column name passed to GetFieldString and SetField come from here.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' This backs the OraVar accessor. DatVar and OraVar are two separate columns, so writing
        ''' one through its accessor never changes the other.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG are two different columns even though both names begin with Flag.
        ''' Their accessors never share a cell.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' This column and ChiaveCustom, ChiaveMov and Sys_NumArc are passed to Rows.Find by
        ''' FindByKey in that order. Keep this order in step with the table's primary key.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' FindByKey never reads this property, because Rows.Find matches against the
                ' table's PrimaryKey. Returning a different column here would change what the
                ' ChiavePadre accessor reads and writes without changing what FindByKey matches.
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' ChiaveCustom comes between ChiavePadre and ChiaveMov in the value array
                ' FindByKey builds. It backs the ChiaveCustom accessor in the same way
                ' ChiavePadreColumn backs ChiavePadre.
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' ChiaveMov is the third value in the key that FindByKey looks up.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                ' The key has four parts, so two rows may share ChiavePadre, ChiaveCustom and
                ' Sys_NumArc as long as ChiaveMov differs. For example, ("A","B","1","9") and
                ' ("A","B","2","9") are distinct keys.
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As System.Data.DataColumn
            Get
                ' Codice, P_Codice, P80Codice and P56_Codice are four different columns, each with
                ' its own property and field. Code that reads one of them never sees the others'
                ' values.
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property FlagQuadroColumn() As System.Data.DataColumn
            Get
                Return dcFlagQuadro
            End Get
        End Property

        Public ReadOnly Property Flag_PFColumn() As System.Data.DataColumn
            Get
                Return dcFlag_PF
            End Get
        End Property

        Public ReadOnly Property CodRigoColumn() As System.Data.DataColumn
            Get
                Return dcCodRigo
            End Get
        End Property

        Public ReadOnly Property Flag_CUColumn() As System.Data.DataColumn
            Get
                Return dcFlag_CU
            End Get
        End Property

        ''' <summary>
        ''' AnnoRif, P_Anno, P56_Anno and P_AnnoSez4 are separate columns. A lookup by column name
        ''' must match the exact name, including underscores.
        ''' </summary>
        Public ReadOnly Property AnnoRifColumn() As System.Data.DataColumn
            Get
                Return dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ProCodFisColumn() As System.Data.DataColumn
            Get
                Return dcProCodFis
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As System.Data.DataColumn
            Get
                Return dcProStato
            End Get
        End Property

        Public ReadOnly Property ImpAggDocTotDColumn() As System.Data.DataColumn
            Get
                Return dcImpAggDocTotD
            End Get
        End Property

        Public ReadOnly Property ImpOnAccTotDColumn() As System.Data.DataColumn
            Get
                Return dcImpOnAccTotD
            End Get
        End Property

        Public ReadOnly Property ImpIntDetTotDColumn() As System.Data.DataColumn
            Get
                ' ImpIntDetTotD and ImpIntDetTotDExt are two separate columns. Nothing in this
                ' class keeps them in step, so a change to one leaves the other as it was.
                Return dcImpIntDetTotD
            End Get
        End Property

        Public ReadOnly Property ImpComplSpTotDColumn() As System.Data.DataColumn
            Get
                Return dcImpComplSpTotD
            End Get
        End Property

        ''' <summary>
        ''' ImpComplSpTotDedD differs from ImpComplSpTotD only by the Ded part of the name. They are
        ''' distinct columns and must not be swapped when mapping values.
        ''' </summary>
        Public ReadOnly Property ImpComplSpTotDedDColumn() As System.Data.DataColumn
            Get
                Return dcImpComplSpTotDedD
            End Get
        End Property

        Public ReadOnly Property NoDataDocColumn() As System.Data.DataColumn
            Get
                Return dcNoDataDoc
            End Get
        End Property

        ''' <summary>
        ''' P4_Rata, P5_Rata, P6_Rata, P_Rata, P56_Rata and P59_Rata are all separate columns. Code
        ''' that copies or totals them has to name each one, because no property groups them.
        ''' </summary>
        Public ReadOnly Property P4_RataColumn() As System.Data.DataColumn
            Get
                Return dcP4_Rata
            End Get
        End Property

        Public ReadOnly Property P_RimborsoColumn() As System.Data.DataColumn
            Get
                Return dcP_Rimborso
            End Get
        End Property

        Public ReadOnly Property P5_RataColumn() As System.Data.DataColumn
            Get
                Return dcP5_Rata
            End Get
        End Property

        Public ReadOnly Property P6_RataColumn() As System.Data.DataColumn
            Get
                Return dcP6_Rata
            End Get
        End Property

        Public ReadOnly Property P7CalcTotIntColumn() As System.Data.DataColumn
            Get
                Return dcP7CalcTotInt
            End Get
        End Property

        Public ReadOnly Property P7CalcMutuoColumn() As System.Data.DataColumn
            Get
                Return dcP7CalcMutuo
            End Get
        End Property

        Public ReadOnly Property P_ImmoNoAbPriColumn() As System.Data.DataColumn
            Get
                Return dcP_ImmoNoAbPri
            End Get
        End Property

        Public ReadOnly Property P7CostoAcqImmoColumn() As System.Data.DataColumn
            Get
                Return dcP7CostoAcqImmo
            End Get
        End Property

        Public ReadOnly Property P7CapitaleMutuoColumn() As System.Data.DataColumn
            Get
                Return dcP7CapitaleMutuo
            End Get
        End Property

        Public ReadOnly Property P7ResiduaColumn() As System.Data.DataColumn
            Get
                Return dcP7Residua
            End Get
        End Property

        Public ReadOnly Property P7CapNewMutuoColumn() As System.Data.DataColumn
            Get
                Return dcP7CapNewMutuo
            End Get
        End Property

        Public ReadOnly Property P8CalcTotIntColumn() As System.Data.DataColumn
            Get
                Return dcP8CalcTotInt
            End Get
        End Property

        Public ReadOnly Property P8NoAbPrincColumn() As System.Data.DataColumn
            Get
                Return dcP8NoAbPrinc
            End Get
        End Property

        Public ReadOnly Property P8CostoAcqImmoColumn() As System.Data.DataColumn
            Get
                Return dcP8CostoAcqImmo
            End Get
        End Property

        Public ReadOnly Property P8CapitaleMutuoColumn() As System.Data.DataColumn
            Get
                Return dcP8CapitaleMutuo
            End Get
        End Property

        Public ReadOnly Property P8MutuoContrColumn() As System.Data.DataColumn
            Get
                Return dcP8MutuoContr
            End Get
        End Property

        Public ReadOnly Property P8DicColumn() As System.Data.DataColumn
            Get
                Return dcP8Dic
            End Get
        End Property

        Public ReadOnly Property P8SpeColumn() As System.Data.DataColumn
            Get
                Return dcP8Spe
            End Get
        End Property

        ''' <summary>
        ''' The name P9P10_CapMuto is spelled exactly as it stands. Code that finds this column by
        ''' its name text must use this spelling, not the spelling used in P7CapitaleMutuo or
        ''' P8CapitaleMutuo.
        ''' </summary>
        Public ReadOnly Property P9P10_CapMutoColumn() As System.Data.DataColumn
            Get
                Return dcP9P10_CapMuto
            End Get
        End Property

        Public ReadOnly Property P9P10_SpAnniPrecColumn() As System.Data.DataColumn
            Get
                Return dcP9P10_SpAnniPrec
            End Get
        End Property

        Public ReadOnly Property P9P10_SpRistrColumn() As System.Data.DataColumn
            Get
                Return dcP9P10_SpRistr
            End Get
        End Property

        Public ReadOnly Property P10ResiduaColumn() As System.Data.DataColumn
            Get
                Return dcP10Residua
            End Get
        End Property

        Public ReadOnly Property P10CapNewMutuoColumn() As System.Data.DataColumn
            Get
                Return dcP10CapNewMutuo
            End Get
        End Property

        ''' <summary>
        ''' P12_CodFisFiglio and P33_CodFisFiglio share a suffix but are different columns with
        ''' different fields. Filling one does not fill the other.
        ''' </summary>
        Public ReadOnly Property P12_CodFisFiglioColumn() As System.Data.DataColumn
            Get
                Return dcP12_CodFisFiglio
            End Get
        End Property

        ''' <summary>
        ''' P16CodFisPrat and P16DatNas are paired by name only. No code here ties their values
        ''' together or checks one against the other.
        ''' </summary>
        Public ReadOnly Property P16CodFisPratColumn() As System.Data.DataColumn
            Get
                Return dcP16CodFisPrat
            End Get
        End Property

        Public ReadOnly Property P16DatNasColumn() As System.Data.DataColumn
            Get
                Return dcP16DatNas
            End Get
        End Property

        Public ReadOnly Property P18NumFiglioColumn() As System.Data.DataColumn
            Get
                Return dcP18NumFiglio
            End Get
        End Property

        Public ReadOnly Property P_Bar50Column() As System.Data.DataColumn
            Get
                Return dcP_Bar50
            End Get
        End Property

        Public ReadOnly Property P81BarColumn() As System.Data.DataColumn
            Get
                Return dcP81Bar
            End Get
        End Property

        Public ReadOnly Property VersCostiFondaColumn() As System.Data.DataColumn
            Get
                Return dcVersCostiFonda
            End Get
        End Property

        Public ReadOnly Property P33_CodFisFiglioColumn() As System.Data.DataColumn
            Get
                Return dcP33_CodFisFiglio
            End Get
        End Property

        Public ReadOnly Property P33_DatNasFiglioColumn() As System.Data.DataColumn
            Get
                Return dcP33_DatNasFiglio
            End Get
        End Property

        ''' <summary>
        ''' P14_DataLeasing, P14_NumAnno, P14_Prezzo, P14 and P14Bar are five distinct columns. The
        ''' P14 prefix groups them only by name.
        ''' </summary>
        Public ReadOnly Property P14_DataLeasingColumn() As System.Data.DataColumn
            Get
                Return dcP14_DataLeasing
            End Get
        End Property

        Public ReadOnly Property P14_NumAnnoColumn() As System.Data.DataColumn
            Get
                Return dcP14_NumAnno
            End Get
        End Property

        Public ReadOnly Property P14_PrezzoColumn() As System.Data.DataColumn
            Get
                Return dcP14_Prezzo
            End Get
        End Property

        Public ReadOnly Property P22_CodFisColumn() As System.Data.DataColumn
            Get
                Return dcP22_CodFis
            End Get
        End Property

        Public ReadOnly Property P23_CalcLavColumn() As System.Data.DataColumn
            Get
                Return dcP23_CalcLav
            End Get
        End Property

        Public ReadOnly Property P23_TotContrVersColumn() As System.Data.DataColumn
            Get
                Return dcP23_TotContrVers
            End Get
        End Property

        Public ReadOnly Property P23_CalcContrLavColumn() As System.Data.DataColumn
            Get
                Return dcP23_CalcContrLav
            End Get
        End Property

        Public ReadOnly Property P23_ContrLavColumn() As System.Data.DataColumn
            Get
                Return dcP23_ContrLav
            End Get
        End Property

        Public ReadOnly Property P24_IstRelDestColumn() As System.Data.DataColumn
            Get
                Return dcP24_IstRelDest
            End Get
        End Property

        Public ReadOnly Property P26Cod_1Column() As System.Data.DataColumn
            Get
                Return dcP26Cod_1
            End Get
        End Property

        Public ReadOnly Property P32_DatStipColumn() As System.Data.DataColumn
            Get
                Return dcP32_DatStip
            End Get
        End Property

        Public ReadOnly Property P32_IntColumn() As System.Data.DataColumn
            Get
                Return dcP32_Int
            End Get
        End Property

        Public ReadOnly Property P32_IntCalcColumn() As System.Data.DataColumn
            Get
                Return dcP32_IntCalc
            End Get
        End Property

        Public ReadOnly Property P33_SommeRestColumn() As System.Data.DataColumn
            Get
                Return dcP33_SommeRest
            End Get
        End Property

        Public ReadOnly Property P34_ParIvaColumn() As System.Data.DataColumn
            Get
                Return dcP34_ParIva
            End Get
        End Property

        Public ReadOnly Property P36_DedRicColumn() As System.Data.DataColumn
            Get
                Return dcP36_DedRic
            End Get
        End Property

        Public ReadOnly Property P_AnnoColumn() As System.Data.DataColumn
            Get
                Return dcP_Anno
            End Get
        End Property

        Public ReadOnly Property P_PeriodoColumn() As System.Data.DataColumn
            Get
                Return dcP_Periodo
            End Get
        End Property

        Public ReadOnly Property P_CodFisComColumn() As System.Data.DataColumn
            Get
                Return dcP_CodFisCom
            End Get
        End Property

        Public ReadOnly Property P_TipoColumn() As System.Data.DataColumn
            Get
                Return dcP_Tipo
            End Get
        End Property

        ''' <summary>
        ''' P_CasiPar and PCasiPar differ only by the underscore and are two different columns. A
        ''' lookup by name string must reproduce the underscore exactly, or it reaches the other
        ''' column.
        ''' </summary>
        Public ReadOnly Property P_CasiParColumn() As System.Data.DataColumn
            Get
                Return dcP_CasiPar
            End Get
        End Property

        ''' <summary>
        ''' P_MaggSisma and PIV_MaggSisma are separate columns. Nothing in this class copies a value
        ''' from one to the other.
        ''' </summary>
        Public ReadOnly Property P_MaggSismaColumn() As System.Data.DataColumn
            Get
                Return dcP_MaggSisma
            End Get
        End Property

        Public ReadOnly Property P_RataColumn() As System.Data.DataColumn
            Get
                Return dcP_Rata
            End Get
        End Property

        Public ReadOnly Property P_CalcSpeseColumn() As System.Data.DataColumn
            Get
                Return dcP_CalcSpese
            End Get
        End Property

        Public ReadOnly Property P_TotSpeseC9Column() As System.Data.DataColumn
            Get
                Return dcP_TotSpeseC9
            End Get
        End Property

        Public ReadOnly Property PIII_DatVendDonazColumn() As System.Data.DataColumn
            Get
                Return dcPIII_DatVendDonaz
            End Get
        End Property

        Public ReadOnly Property P_EscludiIIIBColumn() As System.Data.DataColumn
            Get
                Return dcP_EscludiIIIB
            End Get
        End Property

        ''' <summary>
        ''' PIII_IdImmobile and PIIIC_IdImmobile differ by one letter and are separate columns. Take
        ''' care not to swap them when binding or mapping.
        ''' </summary>
        Public ReadOnly Property PIII_IdImmobileColumn() As System.Data.DataColumn
            Get
                Return dcPIII_IdImmobile
            End Get
        End Property

        Public ReadOnly Property PIII_CondominioColumn() As System.Data.DataColumn
            Get
                Return dcPIII_Condominio
            End Get
        End Property

        Public ReadOnly Property PIII_CodComColumn() As System.Data.DataColumn
            Get
                Return dcPIII_CodCom
            End Get
        End Property

        Public ReadOnly Property PIII_FlagLocColumn() As System.Data.DataColumn
            Get
                Return dcPIII_FlagLoc
            End Get
        End Property

        Public ReadOnly Property PIII_ComuneColumn() As System.Data.DataColumn
            Get
                Return dcPIII_Comune
            End Get
        End Property

        Public ReadOnly Property PIII_TerUrbColumn() As System.Data.DataColumn
            Get
                Return dcPIII_TerUrb
            End Get
        End Property

        Public ReadOnly Property PIII_UrbComColumn() As System.Data.DataColumn
            Get
                Return dcPIII_UrbCom
            End Get
        End Property

        Public ReadOnly Property PIII_FoglioColumn() As System.Data.DataColumn
            Get
                Return dcPIII_Foglio
            End Get
        End Property

        Public ReadOnly Property PIII_PartC1Column() As System.Data.DataColumn
            Get
                Return dcPIII_PartC1
            End Get
        End Property

        Public ReadOnly Property PIII_PartC2Column() As System.Data.DataColumn
            Get
                Return dcPIII_PartC2
            End Get
        End Property

        Public ReadOnly Property PIII_SubAltColumn() As System.Data.DataColumn
            Get
                Return dcPIII_SubAlt
            End Get
        End Property

        Public ReadOnly Property PIII_AltriCondominioColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AltriCondominio
            End Get
        End Property

        Public ReadOnly Property PIII_ConDataColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConData
            End Get
        End Property

        Public ReadOnly Property PIII_ConSerieColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConSerie
            End Get
        End Property

        Public ReadOnly Property PIII_ConNumColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConNum
            End Get
        End Property

        Public ReadOnly Property PIII_ConSottoNumColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConSottoNum
            End Get
        End Property

        Public ReadOnly Property PIII_ConCodComUffColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConCodComUff
            End Get
        End Property

        Public ReadOnly Property PIII_ConDesUffColumn() As System.Data.DataColumn
            Get
                Return dcPIII_ConDesUff
            End Get
        End Property

        Public ReadOnly Property PIII_AccDataColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AccData
            End Get
        End Property

        Public ReadOnly Property PIII_AccNumColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AccNum
            End Get
        End Property

        Public ReadOnly Property PIII_AccCodProColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AccCodPro
            End Get
        End Property

        Public ReadOnly Property PIII_AccDesProColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AccDesPro
            End Get
        End Property

        Public ReadOnly Property PIII_AccCodIdContrColumn() As System.Data.DataColumn
            Get
                Return dcPIII_AccCodIdContr
            End Get
        End Property

        ''' <summary>
        ''' PIIIC_NRata and P_NumRata are two separate columns despite their similar names.
        ''' </summary>
        Public ReadOnly Property PIIIC_NRataColumn() As System.Data.DataColumn
            Get
                Return dcPIIIC_NRata
            End Get
        End Property

        Public ReadOnly Property P58_Meno35Column() As System.Data.DataColumn
            Get
                Return dcP58_Meno35
            End Get
        End Property

        Public ReadOnly Property P59_RataColumn() As System.Data.DataColumn
            Get
                Return dcP59_Rata
            End Get
        End Property

        Public ReadOnly Property P_CodiceColumn() As System.Data.DataColumn
            Get
                Return dcP_Codice
            End Get
        End Property

        Public ReadOnly Property P_AnnoSez4Column() As System.Data.DataColumn
            Get
                Return dcP_AnnoSez4
            End Get
        End Property

        Public ReadOnly Property PCasiParColumn() As System.Data.DataColumn
            Get
                Return dcPCasiPar
            End Get
        End Property

        Public ReadOnly Property PRidRateColumn() As System.Data.DataColumn
            Get
                Return dcPRidRate
            End Get
        End Property

        Public ReadOnly Property P_NumRataColumn() As System.Data.DataColumn
            Get
                Return dcP_NumRata
            End Get
        End Property

        Public ReadOnly Property PIV_MaggSismaColumn() As System.Data.DataColumn
            Get
                Return dcPIV_MaggSisma
            End Get
        End Property

        Public ReadOnly Property P71TipologiaColumn() As System.Data.DataColumn
            Get
                Return dcP71Tipologia
            End Get
        End Property

        Public ReadOnly Property P71GiorniColumn() As System.Data.DataColumn
            Get
                Return dcP71Giorni
            End Get
        End Property

        Public ReadOnly Property P71PercColumn() As System.Data.DataColumn
            Get
                Return dcP71Perc
            End Get
        End Property

        Public ReadOnly Property P71CanoneColumn() As System.Data.DataColumn
            Get
                Return dcP71Canone
            End Get
        End Property

        Public ReadOnly Property P72_GGColumn() As System.Data.DataColumn
            Get
                Return dcP72_GG
            End Get
        End Property

        Public ReadOnly Property P72_AliColumn() As System.Data.DataColumn
            Get
                Return dcP72_Ali
            End Get
        End Property

        Public ReadOnly Property P80ParIvaColumn() As System.Data.DataColumn
            Get
                Return dcP80ParIva
            End Get
        End Property

        Public ReadOnly Property P80CodIdColumn() As System.Data.DataColumn
            Get
                Return dcP80CodId
            End Get
        End Property

        Public ReadOnly Property P80TipoInvColumn() As System.Data.DataColumn
            Get
                Return dcP80TipoInv
            End Get
        End Property

        Public ReadOnly Property P80CodiceColumn() As System.Data.DataColumn
            Get
                Return dcP80Codice
            End Get
        End Property

        Public ReadOnly Property P82Column() As System.Data.DataColumn
            Get
                Return dcP82
            End Get
        End Property

        Public ReadOnly Property P83Cod_1Column() As System.Data.DataColumn
            Get
                Return dcP83Cod_1
            End Get
        End Property

        Public ReadOnly Property P1NumFatColumn() As System.Data.DataColumn
            Get
                Return dcP1NumFat
            End Get
        End Property

        Public ReadOnly Property P1FatturaColumn() As System.Data.DataColumn
            Get
                Return dcP1Fattura
            End Get
        End Property

        Public ReadOnly Property P1NumMedColumn() As System.Data.DataColumn
            Get
                Return dcP1NumMed
            End Get
        End Property

        Public ReadOnly Property P1ImpMedColumn() As System.Data.DataColumn
            Get
                Return dcP1ImpMed
            End Get
        End Property

        Public ReadOnly Property P2NumDocColumn() As System.Data.DataColumn
            Get
                Return dcP2NumDoc
            End Get
        End Property

        Public ReadOnly Property P3SoggPortaColumn() As System.Data.DataColumn
            Get
                Return dcP3SoggPorta
            End Get
        End Property

        Public ReadOnly Property P7MutuoAcqColumn() As System.Data.DataColumn
            Get
                Return dcP7MutuoAcq
            End Get
        End Property

        Public ReadOnly Property P8Column() As System.Data.DataColumn
            Get
                Return dcP8
            End Get
        End Property

        Public ReadOnly Property P10Column() As System.Data.DataColumn
            Get
                Return dcP10
            End Get
        End Property

        Public ReadOnly Property P14Column() As System.Data.DataColumn
            Get
                Return dcP14
            End Get
        End Property

        Public ReadOnly Property P18Column() As System.Data.DataColumn
            Get
                Return dcP18
            End Get
        End Property

        Public ReadOnly Property P38Column() As System.Data.DataColumn
            Get
                Return dcP38
            End Get
        End Property

        Public ReadOnly Property P39BarColumn() As System.Data.DataColumn
            Get
                Return dcP39Bar
            End Get
        End Property

        Public ReadOnly Property PA43Column() As System.Data.DataColumn
            Get
                Return dcPA43
            End Get
        End Property

        Public ReadOnly Property P25BarColumn() As System.Data.DataColumn
            Get
                Return dcP25Bar
            End Get
        End Property

        Public ReadOnly Property P25BarDocumentaColumn() As System.Data.DataColumn
            Get
                Return dcP25BarDocumenta
            End Get
        End Property

        Public ReadOnly Property P41RistColumn() As System.Data.DataColumn
            Get
                Return dcP41Rist
            End Get
        End Property

        Public ReadOnly Property P41AnniColumn() As System.Data.DataColumn
            Get
                Return dcP41Anni
            End Get
        End Property

        ''' <summary>
        ''' The P61Tipo numbering here runs from 1 to 16 and then from 30 to 33. Code that builds
        ''' these column names from a counter must skip 17 to 29, because no P61Tipo17Column to
        ''' P61Tipo29Column properties appear among these.
        ''' </summary>
        Public ReadOnly Property P61Tipo1Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo1
            End Get
        End Property

        Public ReadOnly Property P61Tipo2Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo2
            End Get
        End Property

        Public ReadOnly Property P61Tipo3Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo3
            End Get
        End Property

        Public ReadOnly Property P61Tipo4Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo4
            End Get
        End Property

        Public ReadOnly Property P61Tipo5Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo5
            End Get
        End Property

        Public ReadOnly Property P61Tipo6Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo6
            End Get
        End Property

        Public ReadOnly Property P61Tipo7Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo7
            End Get
        End Property

        Public ReadOnly Property P61Tipo8Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo8
            End Get
        End Property

        Public ReadOnly Property P61Tipo9Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo9
            End Get
        End Property

        Public ReadOnly Property P61Tipo10Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo10
            End Get
        End Property

        Public ReadOnly Property P61Tipo11Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo11
            End Get
        End Property

        Public ReadOnly Property P61Tipo12Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo12
            End Get
        End Property

        Public ReadOnly Property P61Tipo13Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo13
            End Get
        End Property

        Public ReadOnly Property P61Tipo14Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo14
            End Get
        End Property

        Public ReadOnly Property P61Tipo15Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo15
            End Get
        End Property

        Public ReadOnly Property P61Tipo16Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo16
            End Get
        End Property

        ''' <summary>
        ''' P61Tipo30 follows P61Tipo16 directly in this list. See the note on P61Tipo1Column about
        ''' the gap in the numbering.
        ''' </summary>
        Public ReadOnly Property P61Tipo30Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo30
            End Get
        End Property

        Public ReadOnly Property P61Tipo31Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo31
            End Get
        End Property

        Public ReadOnly Property P61Tipo32Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo32
            End Get
        End Property

        Public ReadOnly Property P61Tipo33Column() As System.Data.DataColumn
            Get
                Return dcP61Tipo33
            End Get
        End Property

        Public ReadOnly Property P61ImmobiliColumn() As System.Data.DataColumn
            Get
                Return dcP61Immobili
            End Get
        End Property

        ''' <summary>
        ''' P71Tipo1 to P71Tipo3 are separate from P71Tipologia, P71Giorni, P71Perc and P71Canone.
        ''' Each has its own column, and none is derived from another here.
        ''' </summary>
        Public ReadOnly Property P71Tipo1Column() As System.Data.DataColumn
            Get
                Return dcP71Tipo1
            End Get
        End Property

        Public ReadOnly Property P71Tipo2Column() As System.Data.DataColumn
            Get
                Return dcP71Tipo2
            End Get
        End Property

        Public ReadOnly Property P71Tipo3Column() As System.Data.DataColumn
            Get
                Return dcP71Tipo3
            End Get
        End Property

        Public ReadOnly Property P72CanoniColumn() As System.Data.DataColumn
            Get
                Return dcP72Canoni
            End Get
        End Property

        Public ReadOnly Property P73EttariColumn() As System.Data.DataColumn
            Get
                Return dcP73Ettari
            End Get
        End Property

        ''' <summary>
        ''' P12 is a different column from P12_CodFisFiglio. The same holds for P16, P33 and P14
        ''' against their underscored or suffixed counterparts.
        ''' </summary>
        Public ReadOnly Property P12Column() As System.Data.DataColumn
            Get
                Return dcP12
            End Get
        End Property

        Public ReadOnly Property P16Column() As System.Data.DataColumn
            Get
                Return dcP16
            End Get
        End Property

        Public ReadOnly Property P29Column() As System.Data.DataColumn
            Get
                Return dcP29
            End Get
        End Property

        Public ReadOnly Property P33Column() As System.Data.DataColumn
            Get
                Return dcP33
            End Get
        End Property

        Public ReadOnly Property P40Column() As System.Data.DataColumn
            Get
                Return dcP40
            End Get
        End Property

        Public ReadOnly Property P44Column() As System.Data.DataColumn
            Get
                Return dcP44
            End Get
        End Property

        Public ReadOnly Property P45Column() As System.Data.DataColumn
            Get
                Return dcP45
            End Get
        End Property

        Public ReadOnly Property P14BarColumn() As System.Data.DataColumn
            Get
                Return dcP14Bar
            End Get
        End Property

        Public ReadOnly Property P23BarColumn() As System.Data.DataColumn
            Get
                Return dcP23Bar
            End Get
        End Property

        Public ReadOnly Property P32BarColumn() As System.Data.DataColumn
            Get
                Return dcP32Bar
            End Get
        End Property

        Public ReadOnly Property P41VerdeColumn() As System.Data.DataColumn
            Get
                Return dcP41Verde
            End Get
        End Property

        Public ReadOnly Property TotImportoColumn() As System.Data.DataColumn
            Get
                Return dcTotImporto
            End Get
        End Property

        ''' <summary>
        ''' This is the PIIIC counterpart of PIII_IdImmobileColumn. The two names differ only by the
        ''' trailing C in the prefix.
        ''' </summary>
        Public ReadOnly Property PIIIC_IdImmobileColumn() As System.Data.DataColumn
            Get
                Return dcPIIIC_IdImmobile
            End Get
        End Property

        Public ReadOnly Property PIIIC_IdFabColumn() As System.Data.DataColumn
            Get
                Return dcPIIIC_IdFab
            End Get
        End Property

        Public ReadOnly Property PIIIC_CalcSpeseColumn() As System.Data.DataColumn
            Get
                Return dcPIIIC_CalcSpese
            End Get
        End Property

        Public ReadOnly Property PIIIC_SpeseColumn() As System.Data.DataColumn
            Get
                Return dcPIIIC_Spese
            End Get
        End Property

        Public ReadOnly Property P_IdIntervColumn() As System.Data.DataColumn
            Get
                Return dcP_IdInterv
            End Get
        End Property

        Public ReadOnly Property P_SpeseAliColumn() As System.Data.DataColumn
            Get
                Return dcP_SpeseAli
            End Get
        End Property

        Public ReadOnly Property P_SpeseBisColumn() As System.Data.DataColumn
            Get
                Return dcP_SpeseBis
            End Get
        End Property

        Public ReadOnly Property P_ImpTotColumn() As System.Data.DataColumn
            Get
                Return dcP_ImpTot
            End Get
        End Property

        Public ReadOnly Property P_NumImmColumn() As System.Data.DataColumn
            Get
                Return dcP_NumImm
            End Get
        End Property

        ''' <summary>
        ''' See the note on ImpIntDetTotDColumn. These two columns are kept apart, and nothing here
        ''' copies one into the other.
        ''' </summary>
        Public ReadOnly Property ImpIntDetTotDExtColumn() As System.Data.DataColumn
            Get
                Return dcImpIntDetTotDExt
            End Get
        End Property

        Public ReadOnly Property P56ParIvaColumn() As System.Data.DataColumn
            Get
                Return dcP56ParIva
            End Get
        End Property

        Public ReadOnly Property P56_CodiceColumn() As System.Data.DataColumn
            Get
                Return dcP56_Codice
            End Get
        End Property

        Public ReadOnly Property P56_Codice2Column() As System.Data.DataColumn
            Get
                Return dcP56_Codice2
            End Get
        End Property

        Public ReadOnly Property P56_AnnoColumn() As System.Data.DataColumn
            Get
                Return dcP56_Anno
            End Get
        End Property

        Public ReadOnly Property PIV_NonRiportareColumn() As System.Data.DataColumn
            Get
                Return dcPIV_NonRiportare
            End Get
        End Property

        Public ReadOnly Property ImportoxZoomColumn() As System.Data.DataColumn
            Get
                Return dcImportoxZoom
            End Get
        End Property

        Public ReadOnly Property GiornixZoomColumn() As System.Data.DataColumn
            Get
                Return dcGiornixZoom
            End Get
        End Property

        Public ReadOnly Property PercxZoomColumn() As System.Data.DataColumn
            Get
                Return dcPercxZoom
            End Get
        End Property

        Public ReadOnly Property P46Column() As System.Data.DataColumn
            Get
                Return dcP46
            End Get
        End Property

        ''' <summary>
        ''' PIV_Bar110 and P_Bar110 are distinct columns. A value written to one is not reflected in
        ''' the other.
        ''' </summary>
        Public ReadOnly Property PIV_Bar110Column() As System.Data.DataColumn
            Get
                Return dcPIV_Bar110
            End Get
        End Property

        Public ReadOnly Property P_Bar110Column() As System.Data.DataColumn
            Get
                Return dcP_Bar110
            End Get
        End Property

        Public ReadOnly Property PIII_QuoteTrasColumn() As System.Data.DataColumn
            Get
                Return dcPIII_QuoteTras
            End Get
        End Property

        Public ReadOnly Property P56_PerC4Column() As System.Data.DataColumn
            Get
                Return dcP56_PerC4
            End Get
        End Property

        Public ReadOnly Property P56_RataColumn() As System.Data.DataColumn
            Get
                Return dcP56_Rata
            End Get
        End Property

        ''' <summary>
        ''' P_Opzione, P56_Opzione and PIV_Opzione are three separate columns, each with its own
        ''' property and field.
        ''' </summary>
        Public ReadOnly Property P_OpzioneColumn() As System.Data.DataColumn
            Get
                Return dcP_Opzione
            End Get
        End Property

        Public ReadOnly Property P56_OpzioneColumn() As System.Data.DataColumn
            Get
                Return dcP56_Opzione
            End Get
        End Property

        Public ReadOnly Property PIV_OpzioneColumn() As System.Data.DataColumn
            Get
                Return dcPIV_Opzione
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth and last value in the key that FindByKey looks up.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                ' Sys_Identity is not among the four values FindByKey passes. Finding a row by it
                ' means scanning the rows or using the table's Select.
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                ' Sys_NumDic is likewise outside FindByKey's key, so two rows may hold the same
                ' Sys_NumDic as long as their four key values differ.
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count and Item together allow an index loop as an alternative to For Each. An index loop
        ''' that rereads Count does not throw when rows are added during the loop, unlike the
        ''' enumerator from GetEnumerator.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted. A loop over 0 to
                ' Count - 1 can reach rows whose fields throw DeletedRowInaccessibleException when
                ' read.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Item is the class's Default property, so writing table(i) in VB calls it and hands back
        ''' a _740_011Row. The caller needs no cast of its own.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_011Row
            Get
                ' Indexes run from 0 to Count - 1, and anything outside that range throws. The
                ' cast always succeeds because every row in this table is created by
                ' NewRowFromBuilder as a _740_011Row.
                Return CType(Me.Rows(index), _740_011Row)
            End Get
        End Property

        ''' <summary>
        ''' The signature returns System.Data.DataTable, so a caller that wants the typed table must
        ''' cast the result back to _740_011DataTable.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The cast relies on the base Clone creating an instance of this typed class. If it
            ' returns a plain DataTable, InvalidCastException is thrown here.
            Dim cln As _740_011DataTable = CType(MyBase.Clone(), _740_011DataTable)
            ' The base Clone copies schema but does not run this class's own setup, so InitVars is
            ' called before the clone is returned. The column properties of the clone are used by
            ' its rows, so skipping this would leave them unusable.
            cln.InitVars()
            ' A DataTable clone carries the structure but no rows. Callers that need the data must
            ' add or import rows into the returned table themselves.
            Return cln
        End Function

        ''' <summary>
        ''' The usual order is: call this method, fill ChiavePadre, ChiaveCustom, ChiaveMov and
        ''' Sys_NumArc and any other fields, then pass the row to Add_740_011Row. The key is only
        ''' checked against other rows at that last step.
        ''' </summary>
        Public Function New_740_011Row() As _740_011Row
            ' NewRow returns a detached row with column defaults. Until Add_740_011Row is called
            ' it is not counted, enumerated or found by FindByKey.
            Return CType(Me.NewRow, _740_011Row)
        End Function

        ''' <summary>
        ''' After Rows.Remove the row object is Detached but still usable. Its typed accessors keep
        ''' working because they go through the table reference cached in the row constructor.
        ''' </summary>
        Public Sub Remove_740_011Row(ByVal row As _740_011Row)
            ' Rows.Remove takes the row out of the collection entirely, like Delete followed by
            ' AcceptChanges. A later adapter update therefore sends no delete for it. Use the
            ' row's Delete when the removal must reach the database. Removing a row that is not in
            ' this table throws.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' After a successful Add, the row's RowState is Added until AcceptChanges runs on the row,
        ''' the table or the DataSet.
        ''' </summary>
        Public Sub Add_740_011Row(ByVal row As _740_011Row)
            ' Rows.Add accepts only a detached row created by this table. A row already in a
            ' collection, or created by another table, throws. Key or constraint violations also
            ' throw here, so a duplicate ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc
            ' combination fails at this point rather than later.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For Each over the table yields items typed as Object. With Option Strict Off they
        ''' convert implicitly to _740_011Row, and that cast holds because NewRowFromBuilder creates
        ''' every row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates the live Rows collection, including rows marked Deleted. Adding or
            ' removing rows while a For Each is running over this table throws
            ' InvalidOperationException on the next step.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The builder goes straight to the row constructor, which passes it to the base DataRow
        ''' before caching its typed table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row this table creates passes through here. That is why the casts in Item,
            ' FindByKey, New_740_011Row and the row constructor hold.
            Return New _740_011Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' ADO.NET uses this type when it builds typed row arrays, for example in Select. It
            ' must stay the same class that NewRowFromBuilder returns.
            Return GetType(_740_011Row)
        End Function

        ''' <summary>
        ''' For example, FindByKey("A","B","C","1") builds the array {"A","B","C","1"} and returns
        ''' the row holding those four values. If only ChiaveMov differs, it returns Nothing, and
        ''' CType of Nothing gives Nothing without throwing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_011Row
            ' The values must follow the primary key's column order: ChiavePadre, ChiaveCustom,
            ' ChiaveMov, Sys_NumArc. Rows.Find throws MissingPrimaryKeyException if the table has
            ' no primary key, and throws if the number of values differs from the key's column
            ' count. It returns Nothing when no row matches, so callers must check before using
            ' the result.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_011Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend keeps construction inside this assembly. Outside callers get rows through
        ''' New_740_011Row, which reaches this constructor by way of NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only available once DataRow
            ' has taken the builder. The cast on the next line depends on it.
            MyBase.New(rb)
            ' The table reference is cached once, because a DataRow cannot move to another table.
            ' This cast requires the builder to come from a _740_011DataTable, which
            ' NewRowFromBuilder guarantees. A row built for any other table would throw
            ' InvalidCastException here. Every accessor below uses this field and would fail on
            ' Nothing.
            Me.dt740_011 = CType(Me.Table, _740_011DataTable)
        End Sub

        ''' <summary>
        ''' All row accessors follow the same read, convert, write-back pattern as this one. A
        ''' change to how one column is read or written should be made the same way across all of
        ''' them.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' FLAGColumn is read here and again for ColumnName on the next lines. Both reads
                ' return the same field, so the cell and the reported column name always match.
                Dim c As System.Data.DataColumn = dt740_011.FLAGColumn
                ' Each getter reads the cell into a local, passes it to GetFieldString with the
                ' column name, and writes the local back into the same cell only when it no
                ' longer matches the cell. A plain read therefore leaves the row state alone and
                ' raises no ColumnChanging or ColumnChanged events.
                Dim value As Object = Me(c)
                ' result is computed before the write-back check and returned as it is. The
                ' write-back below can change the cell, but not the string this call hands back.
                Dim result As String = Me.GetFieldString(value, dt740_011.FLAGColumn.ColumnName)
                ' This write-back stores whatever value holds after GetFieldString, when it
                ' differs from what was read. If it is removed, the getter no longer writes to the
                ' row at all. Keep it in step with the other accessors so they all behave the
                ' same.
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                ' The caller gets the String from GetFieldString, never the raw cell object.
                ' DBNull or any other cell content reaches callers only in the form that method
                ' gives it.
                Return result
            End Get
            Set(ByVal value As String)
                ' The setter takes the column once into c. The same c is used both to read the old
                ' cell value and for the final write, so both touch the same cell.
                Dim c As System.Data.DataColumn = dt740_011.FLAGColumn
                ' The setter reads the current content first so SetField gets the old cell value,
                ' the new string and the column name together. The row keeps whatever v holds
                ' after that call, because only the next assignment writes to the cell.
                Dim v As Object = Me(c)
                ' The old cell content in v and the new String value reach SetField together. The
                ' row itself is not written until the assignment that follows.
                Me.SetField(v, value, dt740_011.FLAGColumn.ColumnName)
                ' This single assignment is the only place the setter touches the row. Column
                ' events, constraints and row-state changes come from here, not from SetField.
                Me(c) = v
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' The value is stored as a string in the row, like every accessor shown here. Any
                ' parsing into a date or number is left to the caller.
                Dim c As System.Data.DataColumn = dt740_011.DatVarColumn
                Dim value As Object = Me(c)
                Dim result As String = Me.GetFieldString(value, dt740_011.DatVarColumn.ColumnName)
                ' This is the same write-back check as in FLAG. It writes only when the cell no
                ' longer equals value, so an unchanged read leaves DatVar's cell untouched.
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' The setter accepts only a String. A caller holding a Date must turn it into text
                ' first, because the text is handed to SetField as given.
                Dim c As System.Data.DataColumn = dt740_011.DatVarColumn
                Dim v As Object = Me(c)
                Me.SetField(v, value, dt740_011.DatVarColumn.ColumnName)
                Me(c) = v
            End Set
        End Property

        Public Property OraVar() As String
            Get
                ' The value is stored as a string in the row, like every accessor shown here. Any
                ' parsing into a time is left to the caller.
                Dim c As System.Data.DataColumn = dt740_011.OraVarColumn
                Dim value As Object = Me(c)
                Dim result As String = Me.GetFieldString(value, dt740_011.OraVarColumn.ColumnName)
                ' This is the same write-back check as in FLAG and DatVar. The cell is written
                ' only when the comparison finds a difference.
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' As with DatVar, OraVar is set from a String. Any time value must already be text
                ' when it reaches SetField.
                Dim c As System.Data.DataColumn = dt740_011.OraVarColumn
                Dim v As Object = Me(c)
                Me.SetField(v, value, dt740_011.OraVarColumn.ColumnName)
                Me(c) = v
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                ' FlagEdit follows the FLAG pattern exactly. Only the column taken from dt740_011
                ' differs.
                Dim c As System.Data.DataColumn = dt740_011.FlagEditColumn
                Dim value As Object = Me(c)
                Dim result As String = Me.GetFieldString(value, dt740_011.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                Return result
            End Get
            Set(ByVal value As String)
                Dim c As System.Data.DataColumn = dt740_011.FlagEditColumn
                Dim v As Object = Me(c)
                ' SetField receives FlagEdit's own column name, not FLAG's. Keep the name and the
                ' column in step when copying this accessor.
                Me.SetField(v, value, dt740_011.FlagEditColumn.ColumnName)
                Me(c) = v
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre is the first of the four values FindByKey passes to Rows.Find.
                ' Changing it on a row already in the table changes how that row is found, and can
                ' clash with another row's key.
                Dim c As System.Data.DataColumn = dt740_011.ChiavePadreColumn
                Dim value As Object = Me(c)
                Dim result As String = Me.GetFieldString(value, dt740_011.ChiavePadreColumn.ColumnName)
                ' If this write-back runs on a key column of a row that is in the table, the new
                ' value is checked against the other rows' keys. The check happens at this moment,
                ' like any other key change.
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' Writing a new ChiavePadre on a row that is in the table is checked against the
                ' primary key when the assignment below runs. A clash with another row's four-part
                ' key throws there.
                Dim c As System.Data.DataColumn = dt740_011.ChiavePadreColumn
                Dim v As Object = Me(c)
                Me.SetField(v, value, dt740_011.ChiavePadreColumn.ColumnName)
                ' If this assignment throws, v has already been through SetField, but the cell
                ' keeps its previous value.
                Me(c) = v
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                ' ChiaveCustom is the second key value for FindByKey. The same rule applies as for
                ' ChiavePadre: a change must keep the four-part key unique.
                Dim c As System.Data.DataColumn = dt740_011.ChiaveCustomColumn
                Dim value As Object = Me(c)
                Dim result As String = Me.GetFieldString(value, dt740_011.ChiaveCustomColumn.ColumnName)
                ' The write-back here is subject to the same key check as any other change to
                ' ChiaveCustom on a row that is in the table.
                If Not Object.Equals(Me(c), value) Then Me(c) = value
                Return result
            End Get
            Set(ByVal value As String)
                ' On a detached row from New_740_011Row, setting ChiaveCustom is not checked
                ' against other rows. The check waits until Add_740_011Row puts the row into the
                ' table.
                Dim c As System.Data.DataColumn = dt740_011.ChiaveCustomColumn
                Dim v As Object = Me(c)
                Me.SetField(v, value, dt740_011.ChiaveCustomColumn.ColumnName)
                ' As with ChiavePadre, this is the point where a key clash surfaces for a row
                ' already in the table. A detached row accepts any value here.
                Me(c) = v
            End Set
        End Property

    End Class

End Class

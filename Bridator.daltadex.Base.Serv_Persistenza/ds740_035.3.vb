' Exposes a typed table whose rows are read and written through strongly typed members instead of
' column name strings, as one partial piece of the ds740_035 data set. The table hands out its
' DataColumn objects through read-only accessors and wraps the base row collection for indexing,
' counting, adding, removing, enumerating and looking up rows by a three-part key. Rows are
' created through NewRowFromBuilder, so every row the table makes is a _740_035Row, and that is
' what lets the CType casts in Item, New_740_035Row and FindByKey succeed. Each row stores its
' owning typed table when it is built and uses that reference to reach the columns behind its
' properties. Option Strict Off allows implicit narrowing and late binding here, although every
' cast shown is an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits DataSetBase
    Partial Public Class _740_035DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every ...Column accessor in this class follows the same pattern. It returns the
        ''' DataColumn held in its dc field as it is: there is no lookup by name and no lazy
        ''' creation, so a caller gets Nothing if that field was never assigned. Holding the
        ''' returned object lets callers read a cell as row(column) rather than row("name"), which
        ''' skips the name search in the Columns collection on each access.
        ''' </summary>
        Public ReadOnly Property S25_c4ImpColumn() As DataColumn
            Get
                Return Me.dcS25_c4Imp
            End Get
        End Property
        ''' <summary>
        ''' The four S26 accessors run from c1 to c4, with Num and Imp suffixes alternating. Each
        ''' returns its own field, so no column of the block aliases another.
        ''' </summary>
        Public ReadOnly Property S26_c1NumColumn() As DataColumn
            Get
                Return Me.dcS26_c1Num
            End Get
        End Property
        Public ReadOnly Property S26_c2ImpColumn() As DataColumn
            Get
                Return Me.dcS26_c2Imp
            End Get
        End Property
        Public ReadOnly Property S26_c3NumColumn() As DataColumn
            Get
                Return Me.dcS26_c3Num
            End Get
        End Property
        Public ReadOnly Property S26_c4ImpColumn() As DataColumn
            Get
                Return Me.dcS26_c4Imp
            End Get
        End Property
        ''' <summary>
        ''' The three S32 columns sit together. S32PossessoDoc has a namesake, S147PossessoDoc,
        ''' further down, which is a separate column with its own field.
        ''' </summary>
        Public ReadOnly Property S32PossessoDocColumn() As DataColumn
            Get
                Return Me.dcS32PossessoDoc
            End Get
        End Property
        Public ReadOnly Property S32CompPositiviColumn() As DataColumn
            Get
                Return Me.dcS32CompPositivi
            End Get
        End Property
        Public ReadOnly Property S32CompNegativiColumn() As DataColumn
            Get
                Return Me.dcS32CompNegativi
            End Get
        End Property
        ''' <summary>
        ''' S40TotRit and RipS40TotRit share the S40TotRit stem but return different fields, so the
        ''' row holds them as two independent columns.
        ''' </summary>
        Public ReadOnly Property S40TotRitColumn() As DataColumn
            Get
                Return Me.dcS40TotRit
            End Get
        End Property
        Public ReadOnly Property RipS40TotRitColumn() As DataColumn
            Get
                Return Me.dcRipS40TotRit
            End Get
        End Property
        ''' <summary>
        ''' NumRighiRAI is one of several NumRighi columns in this class, along with
        ''' NumRighiObbInfo, NumRighiProg, NumRighi1Ult, NumRighi1UltUnica and NumRighiMeccFront.
        ''' They are distinct columns, and nothing in this class derives one from another.
        ''' </summary>
        Public ReadOnly Property NumRighiRAIColumn() As DataColumn
            Get
                Return Me.dcNumRighiRAI
            End Get
        End Property
        Public ReadOnly Property ProvenienzaBilColumn() As DataColumn
            Get
                Return Me.dcProvenienzaBil
            End Get
        End Property
        ''' <summary>
        ''' From S97 to S106 the accessors follow ascending S numbers, with S98 split into c1 and
        ''' c2. S106 is the first of two places where a _Flag column stands directly before the
        ''' column with the same stem; the other is S115.
        ''' </summary>
        Public ReadOnly Property S97ImmImmatColumn() As DataColumn
            Get
                Return Me.dcS97ImmImmat
            End Get
        End Property
        Public ReadOnly Property S98_c1FdoAmmortColumn() As DataColumn
            Get
                Return Me.dcS98_c1FdoAmmort
            End Get
        End Property
        Public ReadOnly Property S98_c2ImmMatColumn() As DataColumn
            Get
                Return Me.dcS98_c2ImmMat
            End Get
        End Property
        Public ReadOnly Property S99ImmFinColumn() As DataColumn
            Get
                Return Me.dcS99ImmFin
            End Get
        End Property
        Public ReadOnly Property S100RimanenzeColumn() As DataColumn
            Get
                Return Me.dcS100Rimanenze
            End Get
        End Property
        Public ReadOnly Property S101CrClientiColumn() As DataColumn
            Get
                Return Me.dcS101CrClienti
            End Get
        End Property
        Public ReadOnly Property S102AltriCredColumn() As DataColumn
            Get
                Return Me.dcS102AltriCred
            End Get
        End Property
        Public ReadOnly Property S103AttFinNoImmColumn() As DataColumn
            Get
                Return Me.dcS103AttFinNoImm
            End Get
        End Property
        Public ReadOnly Property S104DispLiqColumn() As DataColumn
            Get
                Return Me.dcS104DispLiq
            End Get
        End Property
        Public ReadOnly Property S105RatRiscAttColumn() As DataColumn
            Get
                Return Me.dcS105RatRiscAtt
            End Get
        End Property
        Public ReadOnly Property S106TotAttivo_FlagColumn() As DataColumn
            Get
                Return Me.dcS106TotAttivo_Flag
            End Get
        End Property
        Public ReadOnly Property S106TotAttivoColumn() As DataColumn
            Get
                Return Me.dcS106TotAttivo
            End Get
        End Property
        ''' <summary>
        ''' PNDaContab and DiffArrotondamento sit between S106 and S107 without an S number. They
        ''' are plain columns like the rest, and no code here computes them.
        ''' </summary>
        Public ReadOnly Property PNDaContabColumn() As DataColumn
            Get
                Return Me.dcPNDaContab
            End Get
        End Property
        Public ReadOnly Property DiffArrotondamentoColumn() As DataColumn
            Get
                Return Me.dcDiffArrotondamento
            End Get
        End Property
        ''' <summary>
        ''' S107 through S115 continue the ascending run. S107 is split into c1 and c2, and S115 is
        ''' again paired with its own _Flag column.
        ''' </summary>
        Public ReadOnly Property S107_c1PNInizColumn() As DataColumn
            Get
                Return Me.dcS107_c1PNIniz
            End Get
        End Property
        Public ReadOnly Property S107_c2PNTotColumn() As DataColumn
            Get
                Return Me.dcS107_c2PNTot
            End Get
        End Property
        Public ReadOnly Property S108FdoRiscColumn() As DataColumn
            Get
                Return Me.dcS108FdoRisc
            End Get
        End Property
        Public ReadOnly Property S109TFRColumn() As DataColumn
            Get
                Return Me.dcS109TFR
            End Get
        End Property
        Public ReadOnly Property S110DebEntro12Column() As DataColumn
            Get
                Return Me.dcS110DebEntro12
            End Get
        End Property
        Public ReadOnly Property S111DebOltre12Column() As DataColumn
            Get
                Return Me.dcS111DebOltre12
            End Get
        End Property
        Public ReadOnly Property S112DebForColumn() As DataColumn
            Get
                Return Me.dcS112DebFor
            End Get
        End Property
        Public ReadOnly Property S113AltriDebColumn() As DataColumn
            Get
                Return Me.dcS113AltriDeb
            End Get
        End Property
        Public ReadOnly Property S114RatRiscPassColumn() As DataColumn
            Get
                Return Me.dcS114RatRiscPass
            End Get
        End Property
        Public ReadOnly Property S115TotPassivo_FlagColumn() As DataColumn
            Get
                Return Me.dcS115TotPassivo_Flag
            End Get
        End Property
        Public ReadOnly Property S115TotPassivoColumn() As DataColumn
            Get
                Return Me.dcS115TotPassivo
            End Get
        End Property
        ''' <summary>
        ''' S116 to S120 continue the numbered run. S117 and S118 split into c1 and c2. S119 runs
        ''' from c1 to c5, alternating NumAtti and Minusv suffixes for c1 to c4 and ending with
        ''' c5Divid.
        ''' </summary>
        Public ReadOnly Property S116RicColumn() As DataColumn
            Get
                Return Me.dcS116Ric
            End Get
        End Property
        Public ReadOnly Property S117_c1CostiDipColumn() As DataColumn
            Get
                Return Me.dcS117_c1CostiDip
            End Get
        End Property
        Public ReadOnly Property S117_c2CostiColumn() As DataColumn
            Get
                Return Me.dcS117_c2Costi
            End Get
        End Property
        Public ReadOnly Property S118_c1NumAttiColumn() As DataColumn
            Get
                Return Me.dcS118_c1NumAtti
            End Get
        End Property
        Public ReadOnly Property S118_c2MinusvColumn() As DataColumn
            Get
                Return Me.dcS118_c2Minusv
            End Get
        End Property
        Public ReadOnly Property S119_c1NumAttiColumn() As DataColumn
            Get
                Return Me.dcS119_c1NumAtti
            End Get
        End Property
        Public ReadOnly Property S119_c2MinusvColumn() As DataColumn
            Get
                Return Me.dcS119_c2Minusv
            End Get
        End Property
        Public ReadOnly Property S119_c3NumAttiColumn() As DataColumn
            Get
                Return Me.dcS119_c3NumAtti
            End Get
        End Property
        Public ReadOnly Property S119_c4MinusvColumn() As DataColumn
            Get
                Return Me.dcS119_c4Minusv
            End Get
        End Property
        Public ReadOnly Property S119_c5DividColumn() As DataColumn
            Get
                Return Me.dcS119_c5Divid
            End Get
        End Property
        Public ReadOnly Property S120VarCritValColumn() As DataColumn
            Get
                Return Me.dcS120VarCritVal
            End Get
        End Property
        ''' <summary>
        ''' S136, S140 and the four S147 columns close this numbered area. The S147 group shares one
        ''' stem across Opzione, PossessoDoc, Comunicazione and IdRuling.
        ''' </summary>
        Public ReadOnly Property S136ComDocColumn() As DataColumn
            Get
                Return Me.dcS136ComDoc
            End Get
        End Property
        Public ReadOnly Property S140ConservColumn() As DataColumn
            Get
                Return Me.dcS140Conserv
            End Get
        End Property
        Public ReadOnly Property S147OpzioneColumn() As DataColumn
            Get
                Return Me.dcS147Opzione
            End Get
        End Property
        Public ReadOnly Property S147PossessoDocColumn() As DataColumn
            Get
                Return Me.dcS147PossessoDoc
            End Get
        End Property
        Public ReadOnly Property S147ComunicazioneColumn() As DataColumn
            Get
                Return Me.dcS147Comunicazione
            End Get
        End Property
        Public ReadOnly Property S147IdRulingColumn() As DataColumn
            Get
                Return Me.dcS147IdRuling
            End Get
        End Property
        ''' <summary>
        ''' NumPatentBox and NumModPatentBox (further down) are separate columns with separate
        ''' fields, even though both names contain PatentBox.
        ''' </summary>
        Public ReadOnly Property NumPatentBoxColumn() As DataColumn
            Get
                Return Me.dcNumPatentBox
            End Get
        End Property
        Public ReadOnly Property NumRighiObbInfoColumn() As DataColumn
            Get
                Return Me.dcNumRighiObbInfo
            End Get
        End Property
        ''' <summary>
        ''' S375 to S382 carry only an S number and no suffix. The run goes from S378 straight to
        ''' S381.
        ''' </summary>
        Public ReadOnly Property S375Column() As DataColumn
            Get
                Return Me.dcS375
            End Get
        End Property
        Public ReadOnly Property S376Column() As DataColumn
            Get
                Return Me.dcS376
            End Get
        End Property
        Public ReadOnly Property S377Column() As DataColumn
            Get
                Return Me.dcS377
            End Get
        End Property
        Public ReadOnly Property S378Column() As DataColumn
            Get
                Return Me.dcS378
            End Get
        End Property
        Public ReadOnly Property S381Column() As DataColumn
            Get
                Return Me.dcS381
            End Get
        End Property
        Public ReadOnly Property S382Column() As DataColumn
            Get
                Return Me.dcS382
            End Get
        End Property
        ''' <summary>
        ''' NumModRS401 stands before the CodAiuto to AssImprUnica columns, and NumModRS402 stands
        ''' after them. The two NumMod columns are distinct fields.
        ''' </summary>
        Public ReadOnly Property NumModRS401Column() As DataColumn
            Get
                Return Me.dcNumModRS401
            End Get
        End Property
        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return Me.dcCodAiuto
            End Get
        End Property
        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return Me.dcCodRegBase
            End Get
        End Property
        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return Me.dcQuadro
            End Get
        End Property
        ''' <summary>
        ''' TipoNorma, Anno, Numero, Articolo, Estensione and the three Comma_ columns appear in
        ''' that order. Comma is split into Num, Est and Let parts, each kept as its own column.
        ''' </summary>
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return Me.dcTipoNorma
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return Me.dcEstensione
            End Get
        End Property
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return Me.dcComma_Est
            End Get
        End Property
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return Me.dcCodCar
            End Get
        End Property
        Public ReadOnly Property CodForGiuColumn() As DataColumn
            Get
                Return Me.dcCodForGiu
            End Get
        End Property
        Public ReadOnly Property DimImpresaColumn() As DataColumn
            Get
                Return Me.dcDimImpresa
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return Me.dcSettore
            End Get
        End Property
        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return Me.dcTipoSIEG
            End Get
        End Property
        ''' <summary>
        ''' Importo comes as a base column plus _4, _5 and _No4_5 variants, the same suffix set that
        ''' TotImpSpetUlt uses below. Each variant is its own column, and nothing in this class
        ''' derives one from the others.
        ''' </summary>
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property
        Public ReadOnly Property Importo_4Column() As DataColumn
            Get
                Return Me.dcImporto_4
            End Get
        End Property
        Public ReadOnly Property Importo_5Column() As DataColumn
            Get
                Return Me.dcImporto_5
            End Get
        End Property
        Public ReadOnly Property Importo_No4_5Column() As DataColumn
            Get
                Return Me.dcImporto_No4_5
            End Get
        End Property
        ''' <summary>
        ''' DataIni and DataFin are exposed as ordinary DataColumn objects like every other
        ''' accessor. Their data type is set wherever the columns are built, not by these getters.
        ''' </summary>
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property
        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return Me.dcCodRegProg
            End Get
        End Property
        Public ReadOnly Property ObbiettivoColumn() As DataColumn
            Get
                Return Me.dcObbiettivo
            End Get
        End Property
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return Me.dcTipologiaCosti
            End Get
        End Property
        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return Me.dcCostiAgev
            End Get
        End Property
        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return Me.dcIntAiuto
            End Get
        End Property
        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return Me.dcImpAiutoSpet
            End Get
        End Property
        Public ReadOnly Property AssImprUnicaColumn() As DataColumn
            Get
                Return Me.dcAssImprUnica
            End Get
        End Property
        Public ReadOnly Property NumModRS402Column() As DataColumn
            Get
                Return Me.dcNumModRS402
            End Get
        End Property
        ''' <summary>
        ''' ParIva1 to ParIva6 are six parallel columns, not a collection. Code that handles all of
        ''' them has to go through the six accessors by name.
        ''' </summary>
        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property
        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property
        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property
        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property
        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property
        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
            End Get
        End Property
        Public ReadOnly Property AccSoggIsaColumn() As DataColumn
            Get
                Return Me.dcAccSoggIsa
            End Get
        End Property
        ''' <summary>
        ''' TotImpSpetUlt repeats the base, _4, _5 and _No4_5 layout of Importo, with its own four
        ''' fields.
        ''' </summary>
        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_4Column() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt_4
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_5Column() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt_5
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_No4_5Column() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt_No4_5
            End Get
        End Property
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return Me.dcNumRighiProg
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltColumn() As DataColumn
            Get
                Return Me.dcNumRighi1Ult
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltUnicaColumn() As DataColumn
            Get
                Return Me.dcNumRighi1UltUnica
            End Get
        End Property
        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return Me.dcS490
            End Get
        End Property
        Public ReadOnly Property NumModMeccFrontColumn() As DataColumn
            Get
                Return Me.dcNumModMeccFront
            End Get
        End Property
        Public ReadOnly Property NumRighiMeccFrontColumn() As DataColumn
            Get
                Return Me.dcNumRighiMeccFront
            End Get
        End Property
        Public ReadOnly Property NumModPatentBoxColumn() As DataColumn
            Get
                Return Me.dcNumModPatentBox
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        ''' <summary>
        ''' ImpDaPDS sits before the S493 to S495 columns. S493 splits into _Totale, _ReddAttr and
        ''' _ReddAgev, and S494 has only _Totale. S495 has _RecAtt and _Totale here, plus _RF, _RG
        ''' and _RD after the ReddAgeZES block.
        ''' </summary>
        Public ReadOnly Property ImpDaPDSColumn() As DataColumn
            Get
                Return Me.dcImpDaPDS
            End Get
        End Property
        Public ReadOnly Property S493_TotaleColumn() As DataColumn
            Get
                Return Me.dcS493_Totale
            End Get
        End Property
        Public ReadOnly Property S493_ReddAttrColumn() As DataColumn
            Get
                Return Me.dcS493_ReddAttr
            End Get
        End Property
        Public ReadOnly Property S493_ReddAgevColumn() As DataColumn
            Get
                Return Me.dcS493_ReddAgev
            End Get
        End Property
        Public ReadOnly Property NumModRecAgevColumn() As DataColumn
            Get
                Return Me.dcNumModRecAgev
            End Get
        End Property
        Public ReadOnly Property S494_TotaleColumn() As DataColumn
            Get
                Return Me.dcS494_Totale
            End Get
        End Property
        Public ReadOnly Property S495_RecAttColumn() As DataColumn
            Get
                Return Me.dcS495_RecAtt
            End Get
        End Property
        Public ReadOnly Property S495_TotaleColumn() As DataColumn
            Get
                Return Me.dcS495_Totale
            End Get
        End Property
        ''' <summary>
        ''' ReddAgeZES comes in three pairs, RD, RF and RG. Each pair is a base column plus a DiCui
        ''' column, so there are six columns in all.
        ''' </summary>
        Public ReadOnly Property ReddAgeZES_RDColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES_RD
            End Get
        End Property
        Public ReadOnly Property ReddAgeZESDiCui_RDColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui_RD
            End Get
        End Property
        Public ReadOnly Property ReddAgeZES_RFColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES_RF
            End Get
        End Property
        Public ReadOnly Property ReddAgeZESDiCui_RFColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui_RF
            End Get
        End Property
        Public ReadOnly Property ReddAgeZES_RGColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES_RG
            End Get
        End Property
        Public ReadOnly Property ReddAgeZESDiCui_RGColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui_RG
            End Get
        End Property
        Public ReadOnly Property S495_RFColumn() As DataColumn
            Get
                Return Me.dcS495_RF
            End Get
        End Property
        Public ReadOnly Property S495_RGColumn() As DataColumn
            Get
                Return Me.dcS495_RG
            End Get
        End Property
        Public ReadOnly Property S495_RDColumn() As DataColumn
            Get
                Return Me.dcS495_RD
            End Get
        End Property
        Public ReadOnly Property NumModIdNazionaleColumn() As DataColumn
            Get
                Return Me.dcNumModIdNazionale
            End Get
        End Property
        Public ReadOnly Property NumModRiconciliaNazColumn() As DataColumn
            Get
                Return Me.dcNumModRiconciliaNaz
            End Get
        End Property
        ''' <summary>
        ''' From here down to PerdDaG_CP every column name ends in _CP. ReddLM36, ReddRE and ReddRH
        ''' with the _LavAut_CP tail form one group. ReddLM36, ReddRF, ReddRH and ReddRG with the
        ''' _Impr_CP tail form another, further down.
        ''' </summary>
        Public ReadOnly Property ReddLM36_LavAut_CPColumn() As DataColumn
            Get
                Return Me.dcReddLM36_LavAut_CP
            End Get
        End Property
        Public ReadOnly Property ReddRE_LavAut_CPColumn() As DataColumn
            Get
                Return Me.dcReddRE_LavAut_CP
            End Get
        End Property
        Public ReadOnly Property ReddRH_LavAut_CPColumn() As DataColumn
            Get
                Return Me.dcReddRH_LavAut_CP
            End Get
        End Property
        ''' <summary>
        ''' LMAut, S8, PerdIllAut, S8Ill and TotPerditeAut repeat as a set of five columns for each
        ''' index from 1 to 5, twenty-five columns in all, and every index has all five stems.
        ''' </summary>
        Public ReadOnly Property LMAut_1_CPColumn() As DataColumn
            Get
                Return Me.dcLMAut_1_CP
            End Get
        End Property
        Public ReadOnly Property S8_1_CPColumn() As DataColumn
            Get
                Return Me.dcS8_1_CP
            End Get
        End Property
        Public ReadOnly Property PerdIllAut_1_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIllAut_1_CP
            End Get
        End Property
        Public ReadOnly Property S8Ill_1_CPColumn() As DataColumn
            Get
                Return Me.dcS8Ill_1_CP
            End Get
        End Property
        Public ReadOnly Property TotPerditeAut_1_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerditeAut_1_CP
            End Get
        End Property
        Public ReadOnly Property LMAut_2_CPColumn() As DataColumn
            Get
                Return Me.dcLMAut_2_CP
            End Get
        End Property
        Public ReadOnly Property S8_2_CPColumn() As DataColumn
            Get
                Return Me.dcS8_2_CP
            End Get
        End Property
        Public ReadOnly Property PerdIllAut_2_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIllAut_2_CP
            End Get
        End Property
        Public ReadOnly Property S8Ill_2_CPColumn() As DataColumn
            Get
                Return Me.dcS8Ill_2_CP
            End Get
        End Property
        Public ReadOnly Property TotPerditeAut_2_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerditeAut_2_CP
            End Get
        End Property
        Public ReadOnly Property LMAut_3_CPColumn() As DataColumn
            Get
                Return Me.dcLMAut_3_CP
            End Get
        End Property
        Public ReadOnly Property S8_3_CPColumn() As DataColumn
            Get
                Return Me.dcS8_3_CP
            End Get
        End Property
        Public ReadOnly Property PerdIllAut_3_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIllAut_3_CP
            End Get
        End Property
        Public ReadOnly Property S8Ill_3_CPColumn() As DataColumn
            Get
                Return Me.dcS8Ill_3_CP
            End Get
        End Property
        Public ReadOnly Property TotPerditeAut_3_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerditeAut_3_CP
            End Get
        End Property
        Public ReadOnly Property LMAut_4_CPColumn() As DataColumn
            Get
                Return Me.dcLMAut_4_CP
            End Get
        End Property
        Public ReadOnly Property S8_4_CPColumn() As DataColumn
            Get
                Return Me.dcS8_4_CP
            End Get
        End Property
        Public ReadOnly Property PerdIllAut_4_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIllAut_4_CP
            End Get
        End Property
        Public ReadOnly Property S8Ill_4_CPColumn() As DataColumn
            Get
                Return Me.dcS8Ill_4_CP
            End Get
        End Property
        Public ReadOnly Property TotPerditeAut_4_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerditeAut_4_CP
            End Get
        End Property
        Public ReadOnly Property LMAut_5_CPColumn() As DataColumn
            Get
                Return Me.dcLMAut_5_CP
            End Get
        End Property
        Public ReadOnly Property S8_5_CPColumn() As DataColumn
            Get
                Return Me.dcS8_5_CP
            End Get
        End Property
        Public ReadOnly Property PerdIllAut_5_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIllAut_5_CP
            End Get
        End Property
        Public ReadOnly Property S8Ill_5_CPColumn() As DataColumn
            Get
                Return Me.dcS8Ill_5_CP
            End Get
        End Property
        Public ReadOnly Property TotPerditeAut_5_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerditeAut_5_CP
            End Get
        End Property
        ''' <summary>
        ''' NoLimitF_CP, NoLimitG_CP and NoLimitHContOrd_CP use the F, G and HContOrd stems of the
        ''' indexed groups below, and PerdPartRHContOrd_CP follows them. All four are single columns
        ''' with no index.
        ''' </summary>
        Public ReadOnly Property NoLimitF_CPColumn() As DataColumn
            Get
                Return Me.dcNoLimitF_CP
            End Get
        End Property
        Public ReadOnly Property NoLimitG_CPColumn() As DataColumn
            Get
                Return Me.dcNoLimitG_CP
            End Get
        End Property
        Public ReadOnly Property NoLimitHContOrd_CPColumn() As DataColumn
            Get
                Return Me.dcNoLimitHContOrd_CP
            End Get
        End Property
        Public ReadOnly Property PerdPartRHContOrd_CPColumn() As DataColumn
            Get
                Return Me.dcPerdPartRHContOrd_CP
            End Get
        End Property
        Public ReadOnly Property ReddLM36_Impr_CPColumn() As DataColumn
            Get
                Return Me.dcReddLM36_Impr_CP
            End Get
        End Property
        Public ReadOnly Property ReddRF_Impr_CPColumn() As DataColumn
            Get
                Return Me.dcReddRF_Impr_CP
            End Get
        End Property
        Public ReadOnly Property ReddRH_Impr_CPColumn() As DataColumn
            Get
                Return Me.dcReddRH_Impr_CP
            End Get
        End Property
        Public ReadOnly Property ReddRG_Impr_CPColumn() As DataColumn
            Get
                Return Me.dcReddRG_Impr_CP
            End Get
        End Property
        ''' <summary>
        ''' Index 1 of the second indexed family has the full set of twelve stems. It starts with F,
        ''' G, HContOrd, S284c8, S284c9 and S284c11, followed by LM, Misura80, S9, PerdIll, S9Ill
        ''' and TotPerdite.
        ''' </summary>
        Public ReadOnly Property F_1_CPColumn() As DataColumn
            Get
                Return Me.dcF_1_CP
            End Get
        End Property
        Public ReadOnly Property G_1_CPColumn() As DataColumn
            Get
                Return Me.dcG_1_CP
            End Get
        End Property
        Public ReadOnly Property HContOrd_1_CPColumn() As DataColumn
            Get
                Return Me.dcHContOrd_1_CP
            End Get
        End Property
        Public ReadOnly Property S284c8_1_CPColumn() As DataColumn
            Get
                Return Me.dcS284c8_1_CP
            End Get
        End Property
        Public ReadOnly Property S284c9_1_CPColumn() As DataColumn
            Get
                Return Me.dcS284c9_1_CP
            End Get
        End Property
        Public ReadOnly Property S284c11_1_CPColumn() As DataColumn
            Get
                Return Me.dcS284c11_1_CP
            End Get
        End Property
        Public ReadOnly Property LM_1_CPColumn() As DataColumn
            Get
                Return Me.dcLM_1_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_1_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_1_CP
            End Get
        End Property
        Public ReadOnly Property S9_1_CPColumn() As DataColumn
            Get
                Return Me.dcS9_1_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_1_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_1_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_1_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_1_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_1_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_1_CP
            End Get
        End Property
        ''' <summary>
        ''' Indexes 2 and 3 have only HContOrd and S284c11 ahead of the six LM to TotPerdite
        ''' columns. They have no F, G, S284c8 or S284c9 member.
        ''' </summary>
        Public ReadOnly Property HContOrd_2_CPColumn() As DataColumn
            Get
                Return Me.dcHContOrd_2_CP
            End Get
        End Property
        Public ReadOnly Property S284c11_2_CPColumn() As DataColumn
            Get
                Return Me.dcS284c11_2_CP
            End Get
        End Property
        Public ReadOnly Property LM_2_CPColumn() As DataColumn
            Get
                Return Me.dcLM_2_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_2_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_2_CP
            End Get
        End Property
        Public ReadOnly Property S9_2_CPColumn() As DataColumn
            Get
                Return Me.dcS9_2_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_2_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_2_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_2_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_2_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_2_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_2_CP
            End Get
        End Property
        Public ReadOnly Property HContOrd_3_CPColumn() As DataColumn
            Get
                Return Me.dcHContOrd_3_CP
            End Get
        End Property
        Public ReadOnly Property S284c11_3_CPColumn() As DataColumn
            Get
                Return Me.dcS284c11_3_CP
            End Get
        End Property
        Public ReadOnly Property LM_3_CPColumn() As DataColumn
            Get
                Return Me.dcLM_3_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_3_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_3_CP
            End Get
        End Property
        Public ReadOnly Property S9_3_CPColumn() As DataColumn
            Get
                Return Me.dcS9_3_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_3_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_3_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_3_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_3_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_3_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_3_CP
            End Get
        End Property
        ''' <summary>
        ''' Index 4 has F, G, S284c8 and S284c9 ahead of the six shared columns, but no HContOrd or
        ''' S284c11, which is the reverse of indexes 2 and 3. Code walking indexes 1 to 6 therefore
        ''' cannot assume that every stem exists at every index.
        ''' </summary>
        Public ReadOnly Property F_4_CPColumn() As DataColumn
            Get
                Return Me.dcF_4_CP
            End Get
        End Property
        Public ReadOnly Property G_4_CPColumn() As DataColumn
            Get
                Return Me.dcG_4_CP
            End Get
        End Property
        Public ReadOnly Property S284c8_4_CPColumn() As DataColumn
            Get
                Return Me.dcS284c8_4_CP
            End Get
        End Property
        Public ReadOnly Property S284c9_4_CPColumn() As DataColumn
            Get
                Return Me.dcS284c9_4_CP
            End Get
        End Property
        Public ReadOnly Property LM_4_CPColumn() As DataColumn
            Get
                Return Me.dcLM_4_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_4_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_4_CP
            End Get
        End Property
        Public ReadOnly Property S9_4_CPColumn() As DataColumn
            Get
                Return Me.dcS9_4_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_4_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_4_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_4_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_4_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_4_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_4_CP
            End Get
        End Property
        ''' <summary>
        ''' Index 5, like index 1, has all twelve stems, from F through TotPerdite.
        ''' </summary>
        Public ReadOnly Property F_5_CPColumn() As DataColumn
            Get
                Return Me.dcF_5_CP
            End Get
        End Property
        Public ReadOnly Property G_5_CPColumn() As DataColumn
            Get
                Return Me.dcG_5_CP
            End Get
        End Property
        Public ReadOnly Property HContOrd_5_CPColumn() As DataColumn
            Get
                Return Me.dcHContOrd_5_CP
            End Get
        End Property
        Public ReadOnly Property S284c8_5_CPColumn() As DataColumn
            Get
                Return Me.dcS284c8_5_CP
            End Get
        End Property
        Public ReadOnly Property S284c9_5_CPColumn() As DataColumn
            Get
                Return Me.dcS284c9_5_CP
            End Get
        End Property
        Public ReadOnly Property S284c11_5_CPColumn() As DataColumn
            Get
                Return Me.dcS284c11_5_CP
            End Get
        End Property
        Public ReadOnly Property LM_5_CPColumn() As DataColumn
            Get
                Return Me.dcLM_5_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_5_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_5_CP
            End Get
        End Property
        Public ReadOnly Property S9_5_CPColumn() As DataColumn
            Get
                Return Me.dcS9_5_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_5_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_5_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_5_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_5_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_5_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_5_CP
            End Get
        End Property
        ''' <summary>
        ''' Index 6 carries only the six columns from LM through TotPerdite that every index from 1
        ''' to 6 has.
        ''' </summary>
        Public ReadOnly Property LM_6_CPColumn() As DataColumn
            Get
                Return Me.dcLM_6_CP
            End Get
        End Property
        Public ReadOnly Property Misura80_6_CPColumn() As DataColumn
            Get
                Return Me.dcMisura80_6_CP
            End Get
        End Property
        Public ReadOnly Property S9_6_CPColumn() As DataColumn
            Get
                Return Me.dcS9_6_CP
            End Get
        End Property
        Public ReadOnly Property PerdIll_6_CPColumn() As DataColumn
            Get
                Return Me.dcPerdIll_6_CP
            End Get
        End Property
        Public ReadOnly Property S9Ill_6_CPColumn() As DataColumn
            Get
                Return Me.dcS9Ill_6_CP
            End Get
        End Property
        Public ReadOnly Property TotPerdite_6_CPColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_6_CP
            End Get
        End Property
        ''' <summary>
        ''' PerdDaF_CP and PerdDaG_CP close the _CP block with one unindexed column each for the F
        ''' and G stems.
        ''' </summary>
        Public ReadOnly Property PerdDaF_CPColumn() As DataColumn
            Get
                Return Me.dcPerdDaF_CP
            End Get
        End Property
        Public ReadOnly Property PerdDaG_CPColumn() As DataColumn
            Get
                Return Me.dcPerdDaG_CP
            End Get
        End Property
        ''' <summary>
        ''' The value FindByKey receives as Sys_NumArc is the third value it passes to Rows.Find.
        ''' That value is matched against whichever column is third in the table's primary key.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' Rows(index) returns a plain DataRow. The cast to _740_035Row holds because
        ''' NewRowFromBuilder gives every row of this table that type. An index below 0, or at or
        ''' above Count, throws IndexOutOfRangeException from the row collection. Because the
        ''' property is Default, callers can write table(i).
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_035Row
            Get
                Return CType(Me.Rows(index), _740_035Row)
            End Get
        End Property
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted that existed before the last AcceptChanges,
        ''' until changes are accepted (an Added row that is deleted leaves the collection at once).
        ''' It can therefore exceed the number of rows a caller treats as live.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema and constraints but no rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone creates an instance of the same derived type, which is why this CType
            ' to _740_035DataTable succeeds.
            Dim cln As _740_035DataTable = CType(MyBase.Clone(), _740_035DataTable)
            ' InitVars is called on the new copy, not on this table, before the copy is returned.
            ' Without this call the copy would have only what MyBase.Clone set up.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row comes from NewRowFromBuilder, so it is already a _740_035Row carrying the
        ''' table's schema and column defaults.
        ''' </summary>
        Public Function New_740_035Row() As _740_035Row
            ' NewRow leaves the row Detached: it is not in Rows and is not counted until
            ' Add_740_035Row attaches it.
            Return CType(Me.NewRow(), _740_035Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, which is the same as Delete
        ''' followed by AcceptChanges on that row. No Deleted row is left behind for a data adapter
        ''' to turn into a database delete; a delete that must be persisted goes through the row's
        ''' own Delete.
        ''' </summary>
        Public Sub Remove_740_035Row(ByVal row As _740_035Row)
            ' Passing a row that is not in this table's collection throws instead of doing
            ' nothing.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add attaches a Detached row and sets its RowState to Added.
        ''' </summary>
        Public Sub Add_740_035Row(ByVal row As _740_035Row)
            ' Add throws if the row already belongs to a table. While constraints are enforced, a
            ' duplicate primary key or another constraint breach also throws here, and the row is
            ' then not added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration yields rows as DataRow objects in collection order, so a For Each over the
        ''' table needs a cast to _740_035Row, which Option Strict Off allows implicitly.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator comes from the live collection, so adding or removing rows while
            ' iterating invalidates it.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row, including NewRow and loading
        ''' data, so every row it builds is a _740_035Row. The row constructor called here is
        ''' Friend, so code outside the assembly cannot create one directly.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_035Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it creates arrays of rows, so the
        ''' arrays returned by calls such as Select hold _740_035Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_035Row)
        End Function

        ''' <summary>
        ''' Rows.Find throws MissingPrimaryKeyException when the table has no primary key, and
        ''' ArgumentException when the key does not have exactly three columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_035Row
            ' The three values are matched against the primary key columns in key order
            ' (ChiavePadre first, then ChiaveCustom, then Sys_NumArc), using the table's
            ' CaseSensitive setting. When no row matches, Find returns Nothing and the CType
            ' passes it through. For example, FindByKey("A", "B", "1") returns the row whose three
            ' key cells hold "A", "B" and "1", or Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_035Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_035Row
        Inherits DataRowBase

        ''' <summary>
        ''' NewRowFromBuilder is the caller shown, and it passes in the builder it receives.
        ''' MyBase.New must run first, as VB requires, so Me.Table is read only after the base row
        ''' exists.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A DataRow never changes its owning table, so this reference stays valid for the
            ' row's whole life and saves every property below from casting Me.Table. The cast
            ' succeeds because rows of this type are built by _740_035DataTable.
            Me.dt740_035 = CType(Me.Table, _740_035DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the current cell value and the column name to GetFieldString, and the
        ''' setter passes the current cell value, the new value and the name to SetField. Both
        ''' helpers are inherited from DataRowBase, so any null handling or conversion comes from
        ''' them and not from this class.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the cell's current version. On a row whose RowState is Deleted
                ' that read throws DeletedRowInaccessibleException before GetFieldString is
                ' reached.
                Return GetFieldString(Me(Me.dt740_035.FLAGColumn), Me.dt740_035.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the old cell value first, so setting FLAG on a Deleted row
                ' fails on that read before SetField runs.
                SetField(Me(Me.dt740_035.FLAGColumn), Value, Me.dt740_035.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar follows the same read and write path as FLAG, through its own column. It is typed
        ''' as String at this level whatever the column's DataType is, so a non-string column relies
        ''' on GetFieldString and SetField for the conversion.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_035.DatVarColumn), Me.dt740_035.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with FLAG, the current cell is read before SetField, so a Deleted row throws
                ' here and the new value is never passed on.
                SetField(Me(Me.dt740_035.DatVarColumn), Value, Me.dt740_035.DatVarColumn.ColumnName)
            End Set
        End Property

    End Class
End Class

' Extends a typed ADO.NET table and row pair inside the ds740_044 dataset. The table class exposes
' one read-only DataColumn accessor per field, each returning a column reference kept in a
' dc-prefixed field. It also wraps the standard Rows collection for counting, indexing, creating,
' adding, removing, enumerating and finding rows by a three-part primary key. Rows are built
' through NewRowFromBuilder, so every row the table creates is a _740_044Row. That row caches a
' typed reference to its table and reads and writes FLAG, DatVar and OraVar through base-class
' helpers that receive the column name. The wrappers expect a row to be created, filled, and only
' then added.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase

    Partial Public Class _740_044DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every ...Column property in this table is a plain getter over a dc-prefixed field, and
        ''' nothing is looked up by name. The result is only as good as that field, which is why
        ''' Clone re-runs InitVars on a copy. The returned DataColumn is the live schema object
        ''' shared by all rows. Changing its DefaultValue, AllowDBNull or Expression through this
        ''' reference changes the column for every existing and future row of the table.
        ''' </summary>
        Public ReadOnly Property ReddPart_TOTColumn() As DataColumn
            Get
                Return Me.dcReddPart_TOT
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_c1, _c2, _c2a and _TOT are four separate columns with four separate backing
        ''' fields. These getters only hand the columns out; they do not compute, check or refresh
        ''' the _TOT value from the others. Any total stays consistent only if the code writing the
        ''' row keeps it so.
        ''' </summary>
        Public ReadOnly Property PerdPart_c1Column() As DataColumn
            Get
                Return Me.dcPerdPart_c1
            End Get
        End Property

        Public ReadOnly Property PerdPart_c2Column() As DataColumn
            Get
                Return Me.dcPerdPart_c2
            End Get
        End Property

        Public ReadOnly Property PerdPart_c2aColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2a
            End Get
        End Property

        Public ReadOnly Property PerdPart_TOTColumn() As DataColumn
            Get
                Return Me.dcPerdPart_TOT
            End Get
        End Property

        ''' <summary>
        ''' Indexing a row with the column returned here, as row(table.PerditeNoCompColumn), skips
        ''' the by-name search that row("PerditeNoComp") repeats on every access. Call
        ''' DataRow.IsNull with the same column before casting a read value, because an unset field
        ''' holds DBNull rather than Nothing.
        ''' </summary>
        Public ReadOnly Property PerditeNoCompColumn() As DataColumn
            Get
                Return Me.dcPerditeNoComp
            End Get
        End Property

        ''' <summary>
        ''' ReddLordo_c2 has two related flag columns further down, FlagReddLordo_c2 and
        ''' FlagReddLordo_c2Ires, plus ReddLordo_c2_Ires. All four are independent columns, so
        ''' writing one through a row leaves the others untouched.
        ''' </summary>
        Public ReadOnly Property ReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcReddLordo_c2
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIllColumn() As DataColumn
            Get
                Return Me.dcPerdNoCompIll
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 are distinct columns. ErogLib_c2 also has ErogLib_c2_Ires and
        ''' ErogLib_c2_Flag later in the table, each with its own field. No relation between them is
        ''' enforced here.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1Column() As DataColumn
            Get
                Return Me.dcErogLib_c1
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2Column() As DataColumn
            Get
                Return Me.dcErogLib_c2
            End Get
        End Property

        Public ReadOnly Property ProvEse_c1Column() As DataColumn
            Get
                Return Me.dcProvEse_c1
            End Get
        End Property

        Public ReadOnly Property ProvEse_c2Column() As DataColumn
            Get
                Return Me.dcProvEse_c2
            End Get
        End Property

        ''' <summary>
        ''' Its _Ires counterpart below is spelled RedPerd_EncSpPf_IresColumn, which differs from
        ''' this name by more than the suffix. Search for both spellings when tracing where either
        ''' value is read or written.
        ''' </summary>
        Public ReadOnly Property ReddPerd_EncSpPfColumn() As DataColumn
            Get
                Return Me.dcReddPerd_EncSpPf
            End Get
        End Property

        Public ReadOnly Property ConReddMinColumn() As DataColumn
            Get
                Return Me.dcConReddMin
            End Get
        End Property

        Public ReadOnly Property ConPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcConPerdNoComp
            End Get
        End Property

        Public ReadOnly Property ConPerdNoCompIllColumn() As DataColumn
            Get
                Return Me.dcConPerdNoCompIll
            End Get
        End Property

        Public ReadOnly Property ReddEffCPBColumn() As DataColumn
            Get
                Return Me.dcReddEffCPB
            End Get
        End Property

        Public ReadOnly Property SogliaMinColumn() As DataColumn
            Get
                Return Me.dcSogliaMin
            End Get
        End Property

        ''' <summary>
        ''' ConiugaleCPBc1, c2, c3 and ConiugalePF form a group of four columns. The group is
        ''' repeated with an _Ires suffix further down, making eight separate fields in all.
        ''' </summary>
        Public ReadOnly Property ConiugaleCPBc1Column() As DataColumn
            Get
                Return Me.dcConiugaleCPBc1
            End Get
        End Property

        Public ReadOnly Property ConiugaleCPBc2Column() As DataColumn
            Get
                Return Me.dcConiugaleCPBc2
            End Get
        End Property

        Public ReadOnly Property ConiugaleCPBc3Column() As DataColumn
            Get
                Return Me.dcConiugaleCPBc3
            End Get
        End Property

        Public ReadOnly Property ConiugalePFColumn() As DataColumn
            Get
                Return Me.dcConiugalePF
            End Get
        End Property

        Public ReadOnly Property PlusvAziendaTitColumn() As DataColumn
            Get
                Return Me.dcPlusvAziendaTit
            End Get
        End Property

        Public ReadOnly Property ImpatriatiColumn() As DataColumn
            Get
                Return Me.dcImpatriati
            End Get
        End Property

        Public ReadOnly Property ImprReddMinColumn() As DataColumn
            Get
                Return Me.dcImprReddMin
            End Get
        End Property

        Public ReadOnly Property ImpPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoComp
            End Get
        End Property

        Public ReadOnly Property ReddEsteroColumn() As DataColumn
            Get
                Return Me.dcReddEstero
            End Get
        End Property

        Public ReadOnly Property ReddEsodatiColumn() As DataColumn
            Get
                Return Me.dcReddEsodati
            End Get
        End Property

        ''' <summary>
        ''' FlagPerdPiena is an ordinary DataColumn like the numeric ones. Its getter gives no hint
        ''' of the column's data type, so check DataType on the returned object before assuming how
        ''' to cast a value read through it.
        ''' </summary>
        Public ReadOnly Property FlagPerdPienaColumn() As DataColumn
            Get
                Return Me.dcFlagPerdPiena
            End Get
        End Property

        Public ReadOnly Property ReddImprPFColumn() As DataColumn
            Get
                Return Me.dcReddImprPF
            End Get
        End Property

        Public ReadOnly Property PerditeAnnoColumn() As DataColumn
            Get
                Return Me.dcPerditeAnno
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c2Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c2
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c3Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c3
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c4Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c4
            End Get
        End Property

        Public ReadOnly Property Reddito_ENC_PFColumn() As DataColumn
            Get
                Return Me.dcReddito_ENC_PF
            End Get
        End Property

        ''' <summary>
        ''' RitNonUtil_Flag and RitNonUtil are stored as two columns. Clearing the flag does not
        ''' clear the amount through anything shown here, so code that resets one must reset the
        ''' other explicitly.
        ''' </summary>
        Public ReadOnly Property RitNonUtil_FlagColumn() As DataColumn
            Get
                Return Me.dcRitNonUtil_Flag
            End Get
        End Property

        Public ReadOnly Property RitNonUtilColumn() As DataColumn
            Get
                Return Me.dcRitNonUtil
            End Get
        End Property

        ''' <summary>
        ''' Filler01 and Filler02 get no special handling from their getters. They are read,
        ''' written, cloned and enumerated exactly like the other columns.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property

        ''' <summary>
        ''' Several amounts come with a DiCui companion: CredACEInn, RecuperoZES, ImpSostCPB and
        ''' ReddAgeZES. Each pair is two unrelated columns as far as these accessors go. Any bound
        ''' between a value and its DiCui column must be enforced by whatever fills the row.
        ''' </summary>
        Public ReadOnly Property FlagCredACEInnColumn() As DataColumn
            Get
                Return Me.dcFlagCredACEInn
            End Get
        End Property

        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return Me.dcCredACEInn
            End Get
        End Property

        Public ReadOnly Property CredACEInnDiCuiColumn() As DataColumn
            Get
                Return Me.dcCredACEInnDiCui
            End Get
        End Property

        Public ReadOnly Property RecuperoZESColumn() As DataColumn
            Get
                Return Me.dcRecuperoZES
            End Get
        End Property

        Public ReadOnly Property RecuperoZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcRecuperoZESDiCui
            End Get
        End Property

        Public ReadOnly Property ImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcImpSostCPB
            End Get
        End Property

        Public ReadOnly Property ImpSostCPBDiCuiColumn() As DataColumn
            Get
                Return Me.dcImpSostCPBDiCui
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui
            End Get
        End Property

        Public ReadOnly Property ReddEsenteZFUColumn() As DataColumn
            Get
                Return Me.dcReddEsenteZFU
            End Get
        End Property

        Public ReadOnly Property ReddZFUDicuiCollColumn() As DataColumn
            Get
                Return Me.dcReddZFUDicuiColl
            End Get
        End Property

        Public ReadOnly Property SituazioneColumn() As DataColumn
            Get
                Return Me.dcSituazione
            End Get
        End Property

        ''' <summary>
        ''' The AV_ columns come in C1/C2 pairs (CreFond, CreEstero, CreAltri, Rit, EccTras,
        ''' AccTras, ImpEstere), each half with its own field. A loop over the pairs has to name
        ''' every property, since the table offers no indexed access to them.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC1Column() As DataColumn
            Get
                Return Me.dcAV_CreFondC1
            End Get
        End Property

        Public ReadOnly Property AV_CreFondC2Column() As DataColumn
            Get
                Return Me.dcAV_CreFondC2
            End Get
        End Property

        Public ReadOnly Property AV_CreEsteroC1Column() As DataColumn
            Get
                Return Me.dcAV_CreEsteroC1
            End Get
        End Property

        Public ReadOnly Property AV_CreEsteroC2Column() As DataColumn
            Get
                Return Me.dcAV_CreEsteroC2
            End Get
        End Property

        Public ReadOnly Property AV_CreAltriC1Column() As DataColumn
            Get
                Return Me.dcAV_CreAltriC1
            End Get
        End Property

        Public ReadOnly Property AV_CreAltriC2Column() As DataColumn
            Get
                Return Me.dcAV_CreAltriC2
            End Get
        End Property

        ''' <summary>
        ''' G35c5Man and G35c5 are two distinct columns with separate fields, so reading one never
        ''' yields the value stored in the other.
        ''' </summary>
        Public ReadOnly Property G35c5ManColumn() As DataColumn
            Get
                Return Me.dcG35c5Man
            End Get
        End Property

        Public ReadOnly Property G35c5Column() As DataColumn
            Get
                Return Me.dcG35c5
            End Get
        End Property

        Public ReadOnly Property AV_RitC1Column() As DataColumn
            Get
                Return Me.dcAV_RitC1
            End Get
        End Property

        Public ReadOnly Property AV_RitC2Column() As DataColumn
            Get
                Return Me.dcAV_RitC2
            End Get
        End Property

        Public ReadOnly Property AV_EccTrasC1Column() As DataColumn
            Get
                Return Me.dcAV_EccTrasC1
            End Get
        End Property

        Public ReadOnly Property AV_EccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_EccTrasC2
            End Get
        End Property

        Public ReadOnly Property AV_AccTrasC1Column() As DataColumn
            Get
                Return Me.dcAV_AccTrasC1
            End Get
        End Property

        Public ReadOnly Property AV_AccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_AccTrasC2
            End Get
        End Property

        Public ReadOnly Property AV_ImpEstereC1Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC1
            End Get
        End Property

        Public ReadOnly Property AV_ImpEstereC2Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC2
            End Get
        End Property

        ''' <summary>
        ''' InsusRimanenze is followed by the RimFinaliArt92, 93 and 94 columns and RimFinAggi. They
        ''' are five separate columns, and none is derived from another by these getters.
        ''' </summary>
        Public ReadOnly Property InsusRimanenzeColumn() As DataColumn
            Get
                Return Me.dcInsusRimanenze
            End Get
        End Property

        Public ReadOnly Property RimFinaliArt92Column() As DataColumn
            Get
                Return Me.dcRimFinaliArt92
            End Get
        End Property

        Public ReadOnly Property RimFinaliArt93Column() As DataColumn
            Get
                Return Me.dcRimFinaliArt93
            End Get
        End Property

        Public ReadOnly Property RimFinaliArt94Column() As DataColumn
            Get
                Return Me.dcRimFinaliArt94
            End Get
        End Property

        Public ReadOnly Property RimFinAggiColumn() As DataColumn
            Get
                Return Me.dcRimFinAggi
            End Get
        End Property

        Public ReadOnly Property DifferenzaIresColumn() As DataColumn
            Get
                Return Me.dcDifferenzaIres
            End Get
        End Property

        Public ReadOnly Property DedCarbIresColumn() As DataColumn
            Get
                Return Me.dcDedCarbIres
            End Get
        End Property

        Public ReadOnly Property MaggCostoIresColumn() As DataColumn
            Get
                Return Me.dcMaggCostoIres
            End Get
        End Property

        ''' <summary>
        ''' From here down to Reddito_ENC_PF_IresColumn, most accessors repeat an earlier column
        ''' name with an _Ires suffix. Each has its own backing field, so the two columns of a pair
        ''' hold independent values. A change made through one is not copied to the other here.
        ''' </summary>
        Public ReadOnly Property DifferenzaRid_IresColumn() As DataColumn
            Get
                Return Me.dcDifferenzaRid_Ires
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3a, c3b and c3c appear only in this _Ires group. ReddPart_TOT_Ires is a stored
        ''' column, not recalculated from c1 to c3c by anything in this class.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c1_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_c2_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c2_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_c3_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_c3a_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3a_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_c3b_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3b_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_c3c_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3c_Ires
            End Get
        End Property

        Public ReadOnly Property ReddPart_TOT_IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_TOT_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPart_c1_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c1_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPart_c2_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPart_c2a_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2a_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPart_TOT_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_TOT_Ires
            End Get
        End Property

        Public ReadOnly Property PerditeNoComp_IresColumn() As DataColumn
            Get
                Return Me.dcPerditeNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIll_IresColumn() As DataColumn
            Get
                Return Me.dcPerdNoCompIll_Ires
            End Get
        End Property

        Public ReadOnly Property ReddLordo_c2_IresColumn() As DataColumn
            Get
                Return Me.dcReddLordo_c2_Ires
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2_IresColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2_Ires
            End Get
        End Property

        Public ReadOnly Property ProvEse_c2_IresColumn() As DataColumn
            Get
                Return Me.dcProvEse_c2_Ires
            End Get
        End Property

        Public ReadOnly Property RedPerd_EncSpPf_IresColumn() As DataColumn
            Get
                Return Me.dcRedPerd_EncSpPf_Ires
            End Get
        End Property

        Public ReadOnly Property ConReddMin_IresColumn() As DataColumn
            Get
                Return Me.dcConReddMin_Ires
            End Get
        End Property

        Public ReadOnly Property ConPerdNoComp_IresColumn() As DataColumn
            Get
                Return Me.dcConPerdNoComp_Ires
            End Get
        End Property

        ''' <summary>
        ''' This accessor's name ends in _IreColumn and its field is dcConPerdNoCompIll_Ire, unlike
        ''' the _Ires names around it. Refer to it exactly as written, because a lookup using an
        ''' _Ires spelling would not resolve to this property.
        ''' </summary>
        Public ReadOnly Property ConPerdNoCompIll_IreColumn() As DataColumn
            Get
                Return Me.dcConPerdNoCompIll_Ire
            End Get
        End Property

        Public ReadOnly Property ReddEffCPB_IresColumn() As DataColumn
            Get
                Return Me.dcReddEffCPB_Ires
            End Get
        End Property

        Public ReadOnly Property ConiugaleCPBc1_IresColumn() As DataColumn
            Get
                Return Me.dcConiugaleCPBc1_Ires
            End Get
        End Property

        Public ReadOnly Property ConiugaleCPBc2_IresColumn() As DataColumn
            Get
                Return Me.dcConiugaleCPBc2_Ires
            End Get
        End Property

        Public ReadOnly Property ConiugaleCPBc3_IresColumn() As DataColumn
            Get
                Return Me.dcConiugaleCPBc3_Ires
            End Get
        End Property

        Public ReadOnly Property ConiugalePF_IresColumn() As DataColumn
            Get
                Return Me.dcConiugalePF_Ires
            End Get
        End Property

        Public ReadOnly Property ImprReddMin_IresColumn() As DataColumn
            Get
                Return Me.dcImprReddMin_Ires
            End Get
        End Property

        Public ReadOnly Property ImpPerdNoComp_IresColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property ReddEstero_IresColumn() As DataColumn
            Get
                Return Me.dcReddEstero_Ires
            End Get
        End Property

        Public ReadOnly Property ReddEsodati_IresColumn() As DataColumn
            Get
                Return Me.dcReddEsodati_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImprPF_IresColumn() As DataColumn
            Get
                Return Me.dcReddImprPF_Ires
            End Get
        End Property

        Public ReadOnly Property PerditeAnno_IresColumn() As DataColumn
            Get
                Return Me.dcPerditeAnno_Ires
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c2_IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c2_Ires
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c3_IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c3_Ires
            End Get
        End Property

        Public ReadOnly Property PerditeComp_c4_IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c4_Ires
            End Get
        End Property

        Public ReadOnly Property Reddito_ENC_PF_IresColumn() As DataColumn
            Get
                Return Me.dcReddito_ENC_PF_Ires
            End Get
        End Property

        ''' <summary>
        ''' PlusvRat and QuotaPlusv each come as c1/c2 pairs of independent columns. Code needing
        ''' both halves must read both properties.
        ''' </summary>
        Public ReadOnly Property PlusvRat_c1Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c1
            End Get
        End Property

        Public ReadOnly Property PlusvRat_c2Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c2
            End Get
        End Property

        Public ReadOnly Property QuotaPlusv_c1Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c1
            End Get
        End Property

        Public ReadOnly Property QuotaPlusv_c2Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c2
            End Get
        End Property

        ''' <summary>
        ''' NumModUtiliEst and, below, NumModAccCeduto, NumModZES and CP3_NumMod are exposed the
        ''' same way as the amount columns. Any count-versus-total relation with neighbouring Tot
        ''' columns is not checked here.
        ''' </summary>
        Public ReadOnly Property NumModUtiliEstColumn() As DataColumn
            Get
                Return Me.dcNumModUtiliEst
            End Get
        End Property

        Public ReadOnly Property TotUtiliDistribuitiColumn() As DataColumn
            Get
                Return Me.dcTotUtiliDistribuiti
            End Get
        End Property

        Public ReadOnly Property TotCredRedditiColumn() As DataColumn
            Get
                Return Me.dcTotCredRedditi
            End Get
        End Property

        Public ReadOnly Property TotCredUtiliDistColumn() As DataColumn
            Get
                Return Me.dcTotCredUtiliDist
            End Get
        End Property

        Public ReadOnly Property NumModAccCedutoColumn() As DataColumn
            Get
                Return Me.dcNumModAccCeduto
            End Get
        End Property

        Public ReadOnly Property TotAccontoCedutoColumn() As DataColumn
            Get
                Return Me.dcTotAccontoCeduto
            End Get
        End Property

        ''' <summary>
        ''' SpNewCostEsPrec, EsCorr, ImpDed and Residuo are four stored columns. The residuo column
        ''' is not computed from the other three by these getters, so a writer changing one input
        ''' must update it too.
        ''' </summary>
        Public ReadOnly Property SpNewCostEsPrecColumn() As DataColumn
            Get
                Return Me.dcSpNewCostEsPrec
            End Get
        End Property

        Public ReadOnly Property SpNewCostEsCorrColumn() As DataColumn
            Get
                Return Me.dcSpNewCostEsCorr
            End Get
        End Property

        Public ReadOnly Property SpNewCostImpDedColumn() As DataColumn
            Get
                Return Me.dcSpNewCostImpDed
            End Get
        End Property

        Public ReadOnly Property SpNewCostResiduoColumn() As DataColumn
            Get
                Return Me.dcSpNewCostResiduo
            End Get
        End Property

        ''' <summary>
        ''' IncrLavInterni through AltriCompNeg is a long run of single columns with no c1/c2 split.
        ''' Each getter returns its own field, so reordering these properties has no effect on the
        ''' table's column order or schema.
        ''' </summary>
        Public ReadOnly Property IncrLavInterniColumn() As DataColumn
            Get
                Return Me.dcIncrLavInterni
            End Get
        End Property

        Public ReadOnly Property UtPerdLeaseBackColumn() As DataColumn
            Get
                Return Me.dcUtPerdLeaseBack
            End Get
        End Property

        Public ReadOnly Property PlusvPartImpColumn() As DataColumn
            Get
                Return Me.dcPlusvPartImp
            End Get
        End Property

        Public ReadOnly Property AltriCompPosColumn() As DataColumn
            Get
                Return Me.dcAltriCompPos
            End Get
        End Property

        Public ReadOnly Property CompNoAffColumn() As DataColumn
            Get
                Return Me.dcCompNoAff
            End Get
        End Property

        Public ReadOnly Property CompNoAffNoAmmColumn() As DataColumn
            Get
                Return Me.dcCompNoAffNoAmm
            End Get
        End Property

        Public ReadOnly Property FondiPrevColumn() As DataColumn
            Get
                Return Me.dcFondiPrev
            End Get
        End Property

        Public ReadOnly Property AltreSpLavDipColumn() As DataColumn
            Get
                Return Me.dcAltreSpLavDip
            End Get
        End Property

        Public ReadOnly Property ManFabImmobColumn() As DataColumn
            Get
                Return Me.dcManFabImmob
            End Get
        End Property

        Public ReadOnly Property SpAcqServiziColumn() As DataColumn
            Get
                Return Me.dcSpAcqServizi
            End Get
        End Property

        Public ReadOnly Property AltriCostiServColumn() As DataColumn
            Get
                Return Me.dcAltriCostiServ
            End Get
        End Property

        Public ReadOnly Property CostiGodBeniTerziColumn() As DataColumn
            Get
                Return Me.dcCostiGodBeniTerzi
            End Get
        End Property

        Public ReadOnly Property ContributiSoloLavColumn() As DataColumn
            Get
                Return Me.dcContributiSoloLav
            End Get
        End Property

        Public ReadOnly Property AmmCostiPlurColumn() As DataColumn
            Get
                Return Me.dcAmmCostiPlur
            End Get
        End Property

        Public ReadOnly Property AccOneriDivColumn() As DataColumn
            Get
                Return Me.dcAccOneriDiv
            End Get
        End Property

        Public ReadOnly Property UtiPerdCambiDedColumn() As DataColumn
            Get
                Return Me.dcUtiPerdCambiDed
            End Get
        End Property

        Public ReadOnly Property PerdCreditiDedColumn() As DataColumn
            Get
                Return Me.dcPerdCreditiDed
            End Get
        End Property

        Public ReadOnly Property RivGiornaliCancColumn() As DataColumn
            Get
                Return Me.dcRivGiornaliCanc
            End Get
        End Property

        Public ReadOnly Property SpPromozionaliColumn() As DataColumn
            Get
                Return Me.dcSpPromozionali
            End Get
        End Property

        Public ReadOnly Property CompNegTrasfColumn() As DataColumn
            Get
                Return Me.dcCompNegTrasf
            End Get
        End Property

        Public ReadOnly Property MinConvProdColumn() As DataColumn
            Get
                Return Me.dcMinConvProd
            End Get
        End Property

        Public ReadOnly Property ImposteTasseColumn() As DataColumn
            Get
                Return Me.dcImposteTasse
            End Get
        End Property

        Public ReadOnly Property OneriDivGestColumn() As DataColumn
            Get
                Return Me.dcOneriDivGest
            End Get
        End Property

        Public ReadOnly Property AltriCompNegColumn() As DataColumn
            Get
                Return Me.dcAltriCompNeg
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c2_Flag is placed here, away from ErogLib_c2Column. Search by the full name when
        ''' pairing the flag with its amount.
        ''' </summary>
        Public ReadOnly Property ErogLib_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property

        ''' <summary>
        ''' RicVendPrest, AltriRicProv and TotDettRicProv are three stored columns. TotDettRicProv
        ''' is not recomputed from the other two by anything in this class.
        ''' </summary>
        Public ReadOnly Property RicVendPrestColumn() As DataColumn
            Get
                Return Me.dcRicVendPrest
            End Get
        End Property

        Public ReadOnly Property AltriRicProvColumn() As DataColumn
            Get
                Return Me.dcAltriRicProv
            End Get
        End Property

        Public ReadOnly Property TotDettRicProvColumn() As DataColumn
            Get
                Return Me.dcTotDettRicProv
            End Get
        End Property

        Public ReadOnly Property NumModZESColumn() As DataColumn
            Get
                Return Me.dcNumModZES
            End Get
        End Property

        Public ReadOnly Property FlagTerreniColumn() As DataColumn
            Get
                Return Me.dcFlagTerreni
            End Get
        End Property

        Public ReadOnly Property FlagFabbricatiColumn() As DataColumn
            Get
                Return Me.dcFlagFabbricati
            End Get
        End Property

        ''' <summary>
        ''' RedditoCPB_25Column (field dcRedditoCPB_25) and RedditoCPB25Column further down (field
        ''' dcRedditoCPB25) are two different accessors over two different fields. Mixing them up
        ''' reads or writes the wrong column without any error.
        ''' </summary>
        Public ReadOnly Property RedditoCPB_25Column() As DataColumn
            Get
                Return Me.dcRedditoCPB_25
            End Get
        End Property

        Public ReadOnly Property FlagReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcFlagReddLordo_c2
            End Get
        End Property

        Public ReadOnly Property FlagReddLordo_c2IresColumn() As DataColumn
            Get
                Return Me.dcFlagReddLordo_c2Ires
            End Get
        End Property

        ''' <summary>
        ''' AccettProposta is exposed like any other column, and the CP_ columns that follow are not
        ''' disabled or cleared by it. Any dependency between acceptance and those values lives
        ''' outside these getters.
        ''' </summary>
        Public ReadOnly Property AccettPropostaColumn() As DataColumn
            Get
                Return Me.dcAccettProposta
            End Get
        End Property

        Public ReadOnly Property CP_ReddConcColumn() As DataColumn
            Get
                Return Me.dcCP_ReddConc
            End Get
        End Property

        Public ReadOnly Property CP_ReddAnteRettColumn() As DataColumn
            Get
                Return Me.dcCP_ReddAnteRett
            End Get
        End Property

        Public ReadOnly Property CP_TassReddConcColumn() As DataColumn
            Get
                Return Me.dcCP_TassReddConc
            End Get
        End Property

        Public ReadOnly Property SoggOutRegimeFColumn() As DataColumn
            Get
                Return Me.dcSoggOutRegimeF
            End Get
        End Property

        ''' <summary>
        ''' The CP1_ group ends with CP1_Imposta and CP1_Imposta31, two separate stored columns.
        ''' Neither is calculated from CP1_Imponibile or CP1_Aliquota here.
        ''' </summary>
        Public ReadOnly Property CP1_RedditoConcColumn() As DataColumn
            Get
                Return Me.dcCP1_RedditoConc
            End Get
        End Property

        Public ReadOnly Property CP1_RedditoAnteCPBColumn() As DataColumn
            Get
                Return Me.dcCP1_RedditoAnteCPB
            End Get
        End Property

        Public ReadOnly Property CP1_ImponibileColumn() As DataColumn
            Get
                Return Me.dcCP1_Imponibile
            End Get
        End Property

        Public ReadOnly Property CP1_IndiceISAColumn() As DataColumn
            Get
                Return Me.dcCP1_IndiceISA
            End Get
        End Property

        ''' <summary>
        ''' CP1_Aliquota_Flag and CP1_Aliquota are independent columns. Setting the flag does not
        ''' change the stored rate through anything in this class.
        ''' </summary>
        Public ReadOnly Property CP1_Aliquota_FlagColumn() As DataColumn
            Get
                Return Me.dcCP1_Aliquota_Flag
            End Get
        End Property

        Public ReadOnly Property CP1_AliquotaColumn() As DataColumn
            Get
                Return Me.dcCP1_Aliquota
            End Get
        End Property

        Public ReadOnly Property CP1_ImpostaColumn() As DataColumn
            Get
                Return Me.dcCP1_Imposta
            End Get
        End Property

        Public ReadOnly Property CP1_Imposta31Column() As DataColumn
            Get
                Return Me.dcCP1_Imposta31
            End Get
        End Property

        Public ReadOnly Property CP3_NumModColumn() As DataColumn
            Get
                Return Me.dcCP3_NumMod
            End Get
        End Property

        Public ReadOnly Property CP3_TotImpColumn() As DataColumn
            Get
                Return Me.dcCP3_TotImp
            End Get
        End Property

        ''' <summary>
        ''' Each CP6 quantity has a CalcCP6_ column and a CP6_ column: Plusvalenze, SopravvAttiv(e),
        ''' ReddPart, UtiliDistr, Minusvalenze, SopravvPassi(ve), PerdCred and PerdPart. The paired
        ''' names are not always identical after the prefix, for example CalcCP6_SopravvAttivColumn
        ''' beside CP6_SopravvAttiveColumn. Pair them by position rather than by string matching.
        ''' </summary>
        Public ReadOnly Property CalcCP6_PlusvalenzeColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_Plusvalenze
            End Get
        End Property

        Public ReadOnly Property CP6_PlusvalenzeColumn() As DataColumn
            Get
                Return Me.dcCP6_Plusvalenze
            End Get
        End Property

        Public ReadOnly Property CalcCP6_SopravvAttivColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_SopravvAttiv
            End Get
        End Property

        Public ReadOnly Property CP6_SopravvAttiveColumn() As DataColumn
            Get
                Return Me.dcCP6_SopravvAttive
            End Get
        End Property

        Public ReadOnly Property CalcCP6_ReddPartColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_ReddPart
            End Get
        End Property

        Public ReadOnly Property CP6_ReddPartColumn() As DataColumn
            Get
                Return Me.dcCP6_ReddPart
            End Get
        End Property

        Public ReadOnly Property CalcCP6_UtiliDistrColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_UtiliDistr
            End Get
        End Property

        Public ReadOnly Property CP6_UtiliDistrColumn() As DataColumn
            Get
                Return Me.dcCP6_UtiliDistr
            End Get
        End Property

        Public ReadOnly Property CalcCP6_MinusvalenzeColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_Minusvalenze
            End Get
        End Property

        Public ReadOnly Property CP6_MinusvalenzeColumn() As DataColumn
            Get
                Return Me.dcCP6_Minusvalenze
            End Get
        End Property

        Public ReadOnly Property CalcCP6_SopravvPassiColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_SopravvPassi
            End Get
        End Property

        Public ReadOnly Property CP6_SopravvPassiveColumn() As DataColumn
            Get
                Return Me.dcCP6_SopravvPassive
            End Get
        End Property

        Public ReadOnly Property CalcCP6_PerdCredColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_PerdCred
            End Get
        End Property

        Public ReadOnly Property CP6_PerdCredColumn() As DataColumn
            Get
                Return Me.dcCP6_PerdCred
            End Get
        End Property

        Public ReadOnly Property CalcCP6_PerdPartColumn() As DataColumn
            Get
                Return Me.dcCalcCP6_PerdPart
            End Get
        End Property

        Public ReadOnly Property CP6_PerdPartColumn() As DataColumn
            Get
                Return Me.dcCP6_PerdPart
            End Get
        End Property

        ''' <summary>
        ''' The CP7_ accessors include both CalcCP7_ReddMin and CP7_ReddMin, following the same
        ''' Calc/stored split as the CP6 group.
        ''' </summary>
        Public ReadOnly Property CP7_ReddConcColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddConc
            End Get
        End Property

        Public ReadOnly Property CP7_VariazioniColumn() As DataColumn
            Get
                Return Me.dcCP7_Variazioni
            End Get
        End Property

        Public ReadOnly Property CalcCP7_ReddMinColumn() As DataColumn
            Get
                Return Me.dcCalcCP7_ReddMin
            End Get
        End Property

        Public ReadOnly Property CP7_ReddMinColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddMin
            End Get
        End Property

        Public ReadOnly Property CP7_SogliaCPBColumn() As DataColumn
            Get
                Return Me.dcCP7_SogliaCPB
            End Get
        End Property

        Public ReadOnly Property CP7_ReddConcRettColumn() As DataColumn
            Get
                Return Me.dcCP7_ReddConcRett
            End Get
        End Property

        Public ReadOnly Property CP7_PerdNoCompColumn() As DataColumn
            Get
                Return Me.dcCP7_PerdNoComp
            End Get
        End Property

        ''' <summary>
        ''' CP11_Cessazione, CP11_Decadenza and CP11_Anno are separate columns. Nothing here
        ''' requires CP11_Anno to be filled when either of the other two is set.
        ''' </summary>
        Public ReadOnly Property CP11_CessazioneColumn() As DataColumn
            Get
                Return Me.dcCP11_Cessazione
            End Get
        End Property

        Public ReadOnly Property CP11_DecadenzaColumn() As DataColumn
            Get
                Return Me.dcCP11_Decadenza
            End Get
        End Property

        Public ReadOnly Property CP11_AnnoColumn() As DataColumn
            Get
                Return Me.dcCP11_Anno
            End Get
        End Property

        ''' <summary>
        ''' The TotRett columns (Plusv, SopravvAtt, Minusv, SopravvPass, PerdCred) are stored
        ''' values. They are not summed from the CP6 columns by this class.
        ''' </summary>
        Public ReadOnly Property TotRettPlusvColumn() As DataColumn
            Get
                Return Me.dcTotRettPlusv
            End Get
        End Property

        Public ReadOnly Property TotRettSopravvAttColumn() As DataColumn
            Get
                Return Me.dcTotRettSopravvAtt
            End Get
        End Property

        Public ReadOnly Property TotRettMinusvColumn() As DataColumn
            Get
                Return Me.dcTotRettMinusv
            End Get
        End Property

        Public ReadOnly Property TotRettSopravvPassColumn() As DataColumn
            Get
                Return Me.dcTotRettSopravvPass
            End Get
        End Property

        Public ReadOnly Property TotRettPerdCredColumn() As DataColumn
            Get
                Return Me.dcTotRettPerdCred
            End Get
        End Property

        Public ReadOnly Property RedditoCPB25Column() As DataColumn
            Get
                Return Me.dcRedditoCPB25
            End Get
        End Property

        Public ReadOnly Property RedditoCPB_26Column() As DataColumn
            Get
                Return Me.dcRedditoCPB_26
            End Get
        End Property


        ''' <summary>
        ''' TassReddConc_Calc and TassReddConc_Combo are two independent columns. The table also has
        ''' CP_TassReddConc earlier, a third column with its own field.
        ''' </summary>
        Public ReadOnly Property TassReddConc_CalcColumn() As DataColumn
            Get
                Return Me.dcTassReddConc_Calc
            End Get
        End Property

        Public ReadOnly Property TassReddConc_ComboColumn() As DataColumn
            Get
                Return Me.dcTassReddConc_Combo
            End Get
        End Property

        Public ReadOnly Property P04RedditoColumn() As DataColumn
            Get
                Return Me.dcP04Reddito
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the third part of the key that FindByKey passes to Rows.Find. Changing its
        ''' value on a row in the table changes which key that row is found under.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not part of the key used by FindByKey, so rows cannot be located through
        ''' it with that method.
        ''' </summary>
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
        ''' Reports Rows.Count, which includes rows marked Deleted but not yet removed by
        ''' AcceptChanges. It excludes detached rows made by New_740_044Row that were never added.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the DataRow at that position to the typed row; an index outside 0 to Count - 1
        ''' makes Rows throw. The cast holds because NewRowFromBuilder builds every row as
        ''' _740_044Row. Reading fields of a row in Deleted state still throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_044Row
            Get
                Return CType(Me.Rows(index), _740_044Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies the schema only, with no rows, through the base DataTable.Clone, which creates
        ''' the copy with the same runtime type so the CType succeeds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_044DataTable = CType(MyBase.Clone, _740_044DataTable)
            ' The dc-prefixed fields of the new instance are not copied by MyBase.Clone. InitVars
            ' is run on the clone so its column properties point at the clone's own columns rather
            ' than being unset or sharing this table's.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow takes the table's defaults and builds the row through NewRowFromBuilder, so the
        ''' cast always succeeds. The row is Detached: it is not in Rows, not counted, and not
        ''' findable until Add_740_044Row is called.
        ''' </summary>
        Public Function New_740_044Row() As _740_044Row

            Return CType(Me.NewRow, _740_044Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. A
        ''' later adapter update sees no pending deletion for it. Passing a row not held by this
        ''' table makes the call throw.
        ''' </summary>
        Public Sub Remove_740_044Row(ByVal row As _740_044Row)

            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Adding sets the row's state to Added and checks the table's constraints. A row already
        ''' in a table, or one whose three key values duplicate an existing row, is rejected with an
        ''' exception and is not added.
        ''' </summary>
        Public Sub Add_740_044Row(ByVal row As _740_044Row)

            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding each entry of Rows as an Object that
        ''' the loop can cast to _740_044Row. Adding or removing rows during that loop invalidates
        ''' the enumerator and throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' DataTable calls this override whenever it builds a row, including through NewRow and
        ''' when loading data. This is what makes every row held by the table a _740_044Row rather
        ''' than a plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_044Row(builder)

        End Function

        ''' <summary>
        ''' Tells the DataTable machinery which row class to use when it needs typed row arrays, for
        ''' example from Select, so those arrays hold _740_044Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_044Row)

        End Function

        ''' <summary>
        ''' Requires the table's primary key to consist of exactly three columns, in the order
        ''' ChiavePadre, ChiaveCustom, Sys_NumArc. A table without a primary key, or one with a
        ''' different number of key columns, makes Rows.Find throw instead of returning Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_044Row

            ' For FindByKey("A", "B", "001"), the array {"A", "B", "001"} is matched against the
            ' key columns position by position. The first match is returned typed; when no row
            ' matches, Find returns Nothing and the CType keeps it Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_044Row)
        End Function

    End Class
    <DebuggerStepThrough()> _
    Partial Public Class _740_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend scope means rows are normally created by the table's NewRowFromBuilder, not by
        ''' outside callers. That keeps each row bound to a _740_044DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as the typed class once, so each property below can reach
            ' its column accessor without casting Me.Table on every call.
            Me.dt740_044 = CType(Me.Table, _740_044DataTable)
        End Sub

        ''' <summary>
        ''' Both accessors go through the cached table's FLAGColumn and pass its ColumnName to the
        ''' base helpers. Renaming that column changes the name the helpers receive, not which
        ''' column is read.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The getter does no null check of its own. It reads the row's value for the
                ' column with Me(column), which throws on a Deleted row, and hands that raw value
                ' plus the column name to GetFieldString to produce the String.
                Return Me.GetFieldString(Me(Me.dt740_044.FLAGColumn), Me.dt740_044.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current value is read first and passed with the new Value and the column
                ' name to SetField, which does the assignment. Setting FLAG on a Deleted row
                ' therefore fails on that first read. This setter itself neither converts nor
                ' validates Value.
                Me.SetField(Me(Me.dt740_044.FLAGColumn), Value, Me.dt740_044.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write path as FLAG, through DatVarColumn. The value is typed as String
        ''' here, so no date parsing or format check happens in this property.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.DatVarColumn), Me.dt740_044.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.DatVarColumn), Value, Me.dt740_044.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write path as FLAG, through OraVarColumn. As with DatVar, the String is
        ''' passed to the base helpers unchanged, without parsing or format checks.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.OraVarColumn), Me.dt740_044.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.OraVarColumn), Value, Me.dt740_044.OraVarColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

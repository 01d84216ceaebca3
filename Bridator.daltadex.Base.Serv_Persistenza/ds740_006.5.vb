Option Strict Off
Option Explicit On

Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_006DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns the DataColumn field cached for this table instance. Clone
        ''' re-runs InitVars so that a copied table's properties refer to its own columns.
        ''' </summary>
        Public ReadOnly Property IASAttiImmat_c2Column() As DataColumn
            Get
                ' The getter does no lookup in Columns. It returns the DataColumn object held in
                ' the field, so the caller gets the live schema column. Changing settings on it,
                ' such as DefaultValue or AllowDBNull, affects every row of this table at once.
                Return Me.dcIASAttiImmat_c2
            End Get
        End Property

        ''' <summary>
        ''' Each of these properties is read-only, so callers can get a column but can never replace
        ''' it through the property.
        ''' </summary>
        Public ReadOnly Property IASAltreAtt_c1Column() As DataColumn
            Get
                Return Me.dcIASAltreAtt_c1
            End Get
        End Property

        Public ReadOnly Property IASAltreAtt_c2Column() As DataColumn
            Get
                Return Me.dcIASAltreAtt_c2
            End Get
        End Property

        ''' <summary>
        ''' These properties return the column, not a value. To read a row's figure, pass the column
        ''' to the row, as the _740_006Row properties do with GetFieldString, GetFieldShort and
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IASPartec_c1Column() As DataColumn
            Get
                Return Me.dcIASPartec_c1
            End Get
        End Property

        Public ReadOnly Property IASPartec_c2Column() As DataColumn
            Get
                Return Me.dcIASPartec_c2
            End Get
        End Property

        ''' <summary>
        ''' IASAltreAtt and IASAltreAttFin are separate columns with separate fields. The longer
        ''' name does not refer to part of the shorter one, so reading one never touches the other.
        ''' </summary>
        Public ReadOnly Property IASAltreAttFin_c1Column() As DataColumn
            Get
                Return Me.dcIASAltreAttFin_c1
            End Get
        End Property

        Public ReadOnly Property IASAltreAttFin_c2Column() As DataColumn
            Get
                Return Me.dcIASAltreAttFin_c2
            End Get
        End Property

        Public ReadOnly Property IASImpDiff_c1Column() As DataColumn
            Get
                Return Me.dcIASImpDiff_c1
            End Get
        End Property

        ''' <summary>
        ''' IASImpDiff_c2 and ImpDiff_c2 further down are distinct columns. Both accessors return a
        ''' valid DataColumn, so choosing the wrong one reads the other field without any error.
        ''' </summary>
        Public ReadOnly Property IASImpDiff_c2Column() As DataColumn
            Get
                Return Me.dcIASImpDiff_c2
            End Get
        End Property

        Public ReadOnly Property IASInvImm_c1Column() As DataColumn
            Get
                Return Me.dcIASInvImm_c1
            End Get
        End Property

        Public ReadOnly Property IASInvImm_c2Column() As DataColumn
            Get
                Return Me.dcIASInvImm_c2
            End Get
        End Property

        Public ReadOnly Property IASRim_c1Column() As DataColumn
            Get
                Return Me.dcIASRim_c1
            End Get
        End Property

        Public ReadOnly Property IASRim_c2Column() As DataColumn
            Get
                Return Me.dcIASRim_c2
            End Get
        End Property

        Public ReadOnly Property IASCrediti_c1Column() As DataColumn
            Get
                Return Me.dcIASCrediti_c1
            End Get
        End Property

        Public ReadOnly Property IASCrediti_c2Column() As DataColumn
            Get
                Return Me.dcIASCrediti_c2
            End Get
        End Property

        Public ReadOnly Property IASAttFin_c1Column() As DataColumn
            Get
                Return Me.dcIASAttFin_c1
            End Get
        End Property

        Public ReadOnly Property IASAttFin_c2Column() As DataColumn
            Get
                Return Me.dcIASAttFin_c2
            End Get
        End Property

        Public ReadOnly Property FondiLiq_c1Column() As DataColumn
            Get
                Return Me.dcFondiLiq_c1
            End Get
        End Property

        Public ReadOnly Property FondiLiq_c2Column() As DataColumn
            Get
                Return Me.dcFondiLiq_c2
            End Get
        End Property

        Public ReadOnly Property LavCorso_c1Column() As DataColumn
            Get
                Return Me.dcLavCorso_c1
            End Get
        End Property

        Public ReadOnly Property LavCorso_c2Column() As DataColumn
            Get
                Return Me.dcLavCorso_c2
            End Get
        End Property

        ''' <summary>
        ''' CapSociale runs from _c1 to _c4, while most prefixes here stop at _c2. Code that walks
        ''' these columns assuming a _c1/_c2 pair would miss CapSociale_c3 and CapSociale_c4.
        ''' </summary>
        Public ReadOnly Property CapSociale_c1Column() As DataColumn
            Get
                Return Me.dcCapSociale_c1
            End Get
        End Property

        Public ReadOnly Property CapSociale_c2Column() As DataColumn
            Get
                Return Me.dcCapSociale_c2
            End Get
        End Property

        Public ReadOnly Property CapSociale_c3Column() As DataColumn
            Get
                Return Me.dcCapSociale_c3
            End Get
        End Property

        Public ReadOnly Property CapSociale_c4Column() As DataColumn
            Get
                Return Me.dcCapSociale_c4
            End Get
        End Property

        Public ReadOnly Property Riserve_c1Column() As DataColumn
            Get
                Return Me.dcRiserve_c1
            End Get
        End Property

        Public ReadOnly Property Riserve_c2Column() As DataColumn
            Get
                Return Me.dcRiserve_c2
            End Get
        End Property

        ''' <summary>
        ''' UtiliEsPrec_c1 and UtiliEs_c1 below are separate fields. Nothing in this class derives
        ''' one from the other or keeps them in step.
        ''' </summary>
        Public ReadOnly Property UtiliEsPrec_c1Column() As DataColumn
            Get
                Return Me.dcUtiliEsPrec_c1
            End Get
        End Property

        Public ReadOnly Property UtiliEsPrec_c2Column() As DataColumn
            Get
                Return Me.dcUtiliEsPrec_c2
            End Get
        End Property

        Public ReadOnly Property UtiliEs_c1Column() As DataColumn
            Get
                Return Me.dcUtiliEs_c1
            End Get
        End Property

        Public ReadOnly Property UtiliEs_c2Column() As DataColumn
            Get
                Return Me.dcUtiliEs_c2
            End Get
        End Property

        Public ReadOnly Property FinObblig_c1Column() As DataColumn
            Get
                Return Me.dcFinObblig_c1
            End Get
        End Property

        Public ReadOnly Property FinObblig_c2Column() As DataColumn
            Get
                Return Me.dcFinObblig_c2
            End Get
        End Property

        Public ReadOnly Property Banche_c1Column() As DataColumn
            Get
                Return Me.dcBanche_c1
            End Get
        End Property

        Public ReadOnly Property Banche_c2Column() As DataColumn
            Get
                Return Me.dcBanche_c2
            End Get
        End Property

        Public ReadOnly Property AltrePass_c1Column() As DataColumn
            Get
                Return Me.dcAltrePass_c1
            End Get
        End Property

        Public ReadOnly Property AltrePass_c2Column() As DataColumn
            Get
                Return Me.dcAltrePass_c2
            End Get
        End Property

        Public ReadOnly Property ImpDiff_c1Column() As DataColumn
            Get
                Return Me.dcImpDiff_c1
            End Get
        End Property

        Public ReadOnly Property ImpDiff_c2Column() As DataColumn
            Get
                Return Me.dcImpDiff_c2
            End Get
        End Property

        ''' <summary>
        ''' Like CapSociale, Fondi has four columns, _c1 to _c4, each with its own field and
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property Fondi_c1Column() As DataColumn
            Get
                Return Me.dcFondi_c1
            End Get
        End Property

        Public ReadOnly Property Fondi_c2Column() As DataColumn
            Get
                Return Me.dcFondi_c2
            End Get
        End Property

        Public ReadOnly Property Fondi_c3Column() As DataColumn
            Get
                Return Me.dcFondi_c3
            End Get
        End Property

        Public ReadOnly Property Fondi_c4Column() As DataColumn
            Get
                Return Me.dcFondi_c4
            End Get
        End Property

        Public ReadOnly Property Debiti_c1Column() As DataColumn
            Get
                Return Me.dcDebiti_c1
            End Get
        End Property

        Public ReadOnly Property Debiti_c2Column() As DataColumn
            Get
                Return Me.dcDebiti_c2
            End Get
        End Property

        Public ReadOnly Property Finanz_c1Column() As DataColumn
            Get
                Return Me.dcFinanz_c1
            End Get
        End Property

        Public ReadOnly Property Finanz_c2Column() As DataColumn
            Get
                Return Me.dcFinanz_c2
            End Get
        End Property

        Public ReadOnly Property Anticipi_c1Column() As DataColumn
            Get
                Return Me.dcAnticipi_c1
            End Get
        End Property

        Public ReadOnly Property Anticipi_c2Column() As DataColumn
            Get
                Return Me.dcAnticipi_c2
            End Get
        End Property

        Public ReadOnly Property Passivita_c1Column() As DataColumn
            Get
                Return Me.dcPassivita_c1
            End Get
        End Property

        Public ReadOnly Property Passivita_c2Column() As DataColumn
            Get
                Return Me.dcPassivita_c2
            End Get
        End Property

        ''' <summary>
        ''' From Ricavi onward the names carry no _cN suffix, and each accessor stands for a single
        ''' column.
        ''' </summary>
        Public ReadOnly Property RicaviColumn() As DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property

        Public ReadOnly Property AltriRicColumn() As DataColumn
            Get
                Return Me.dcAltriRic
            End Get
        End Property

        Public ReadOnly Property VarRimanenzeColumn() As DataColumn
            Get
                Return Me.dcVarRimanenze
            End Get
        End Property

        Public ReadOnly Property MateriePrimeColumn() As DataColumn
            Get
                Return Me.dcMateriePrime
            End Get
        End Property

        Public ReadOnly Property CostiDipColumn() As DataColumn
            Get
                Return Me.dcCostiDip
            End Get
        End Property

        Public ReadOnly Property SvalAmmColumn() As DataColumn
            Get
                Return Me.dcSvalAmm
            End Get
        End Property

        Public ReadOnly Property AltriCostiColumn() As DataColumn
            Get
                Return Me.dcAltriCosti
            End Get
        End Property

        Public ReadOnly Property CostiTotColumn() As DataColumn
            Get
                Return Me.dcCostiTot
            End Get
        End Property

        Public ReadOnly Property RicaviDestColumn() As DataColumn
            Get
                Return Me.dcRicaviDest
            End Get
        End Property

        Public ReadOnly Property CostiDestColumn() As DataColumn
            Get
                Return Me.dcCostiDest
            End Get
        End Property

        ''' <summary>
        ''' UtLordo is a different column from UtileLordoColumn, which the row's UtileLordo property
        ''' reads. No code here copies values between them.
        ''' </summary>
        Public ReadOnly Property UtLordoColumn() As DataColumn
            Get
                Return Me.dcUtLordo
            End Get
        End Property

        Public ReadOnly Property AltriRicaviDestColumn() As DataColumn
            Get
                Return Me.dcAltriRicaviDest
            End Get
        End Property

        Public ReadOnly Property CostiDistribColumn() As DataColumn
            Get
                Return Me.dcCostiDistrib
            End Get
        End Property

        Public ReadOnly Property CostiAmmColumn() As DataColumn
            Get
                Return Me.dcCostiAmm
            End Get
        End Property

        Public ReadOnly Property AltriCostiOpColumn() As DataColumn
            Get
                Return Me.dcAltriCostiOp
            End Get
        End Property

        ''' <summary>
        ''' RisGestOp and RisGestOperativa further down are two distinct columns with their own
        ''' fields. Nothing here links their values.
        ''' </summary>
        Public ReadOnly Property RisGestOpColumn() As DataColumn
            Get
                Return Me.dcRisGestOp
            End Get
        End Property

        Public ReadOnly Property ProvFinanzColumn() As DataColumn
            Get
                Return Me.dcProvFinanz
            End Get
        End Property

        ''' <summary>
        ''' S2, S3 and S4 each have four columns, c1 to c4, so this group has twelve accessors, each
        ''' backed by its own field.
        ''' </summary>
        Public ReadOnly Property S2c1Column() As DataColumn
            Get
                Return Me.dcS2c1
            End Get
        End Property

        Public ReadOnly Property S2c2Column() As DataColumn
            Get
                Return Me.dcS2c2
            End Get
        End Property

        Public ReadOnly Property S2c3Column() As DataColumn
            Get
                Return Me.dcS2c3
            End Get
        End Property

        Public ReadOnly Property S2c4Column() As DataColumn
            Get
                Return Me.dcS2c4
            End Get
        End Property

        Public ReadOnly Property S3c1Column() As DataColumn
            Get
                Return Me.dcS3c1
            End Get
        End Property

        Public ReadOnly Property S3c2Column() As DataColumn
            Get
                Return Me.dcS3c2
            End Get
        End Property

        Public ReadOnly Property S3c3Column() As DataColumn
            Get
                Return Me.dcS3c3
            End Get
        End Property

        Public ReadOnly Property S3c4Column() As DataColumn
            Get
                Return Me.dcS3c4
            End Get
        End Property

        Public ReadOnly Property S4c1Column() As DataColumn
            Get
                Return Me.dcS4c1
            End Get
        End Property

        Public ReadOnly Property S4c2Column() As DataColumn
            Get
                Return Me.dcS4c2
            End Get
        End Property

        Public ReadOnly Property S4c3Column() As DataColumn
            Get
                Return Me.dcS4c3
            End Get
        End Property

        Public ReadOnly Property S4c4Column() As DataColumn
            Get
                Return Me.dcS4c4
            End Get
        End Property

        ''' <summary>
        ''' NumModSocAgr, NumModErrCont and NumModECred are separate columns, and each accessor
        ''' returns only its own.
        ''' </summary>
        Public ReadOnly Property NumModSocAgrColumn() As DataColumn
            Get
                Return Me.dcNumModSocAgr
            End Get
        End Property

        Public ReadOnly Property TerrFabbr_FlagColumn() As DataColumn
            Get
                Return Me.dcTerrFabbr_Flag
            End Get
        End Property

        Public ReadOnly Property UnicoStpRSColumn() As DataColumn
            Get
                Return Me.dcUnicoStpRS
            End Get
        End Property

        Public ReadOnly Property ImuVersataColumn() As DataColumn
            Get
                Return Me.dcImuVersata
            End Get
        End Property

        Public ReadOnly Property RisGestOperativaColumn() As DataColumn
            Get
                Return Me.dcRisGestOperativa
            End Get
        End Property

        Public ReadOnly Property PerdTrasf_TOTColumn() As DataColumn
            Get
                Return Me.dcPerdTrasf_TOT
            End Get
        End Property

        Public ReadOnly Property PerdTrasf_TOTIresColumn() As DataColumn
            Get
                Return Me.dcPerdTrasf_TOTIres
            End Get
        End Property

        Public ReadOnly Property ProvNoCompAltroColumn() As DataColumn
            Get
                Return Me.dcProvNoCompAltro
            End Get
        End Property

        Public ReadOnly Property ProvNoCompDaRQColumn() As DataColumn
            Get
                Return Me.dcProvNoCompDaRQ
            End Get
        End Property

        ''' <summary>
        ''' NumAttiDisp and Minusvalenze alternate in pairs with suffixes _1 to _3, and Dividendi_4
        ''' follows. The numbering is shared across the name stems rather than restarting for each.
        ''' </summary>
        Public ReadOnly Property NumAttiDisp_1Column() As DataColumn
            Get
                Return Me.dcNumAttiDisp_1
            End Get
        End Property

        Public ReadOnly Property Minusvalenze_1Column() As DataColumn
            Get
                Return Me.dcMinusvalenze_1
            End Get
        End Property

        Public ReadOnly Property NumAttiDisp_2Column() As DataColumn
            Get
                Return Me.dcNumAttiDisp_2
            End Get
        End Property

        Public ReadOnly Property Minusvalenze_2Column() As DataColumn
            Get
                Return Me.dcMinusvalenze_2
            End Get
        End Property

        Public ReadOnly Property NumAttiDisp_3Column() As DataColumn
            Get
                Return Me.dcNumAttiDisp_3
            End Get
        End Property

        Public ReadOnly Property Minusvalenze_3Column() As DataColumn
            Get
                Return Me.dcMinusvalenze_3
            End Get
        End Property

        Public ReadOnly Property Dividendi_4Column() As DataColumn
            Get
                Return Me.dcDividendi_4
            End Get
        End Property

        Public ReadOnly Property VarCriteriValColumn() As DataColumn
            Get
                Return Me.dcVarCriteriVal
            End Get
        End Property

        Public ReadOnly Property NumModErrContColumn() As DataColumn
            Get
                Return Me.dcNumModErrCont
            End Get
        End Property

        Public ReadOnly Property RendNozionaleColumn() As DataColumn
            Get
                Return Me.dcRendNozionale
            End Get
        End Property

        Public ReadOnly Property DiffArrotondamentoColumn() As DataColumn
            Get
                Return Me.dcDiffArrotondamento
            End Get
        End Property

        Public ReadOnly Property BILANCI_PN_TotColumn() As DataColumn
            Get
                Return Me.dcBILANCI_PN_Tot
            End Get
        End Property

        Public ReadOnly Property RisSinistriPerPrecColumn() As DataColumn
            Get
                Return Me.dcRisSinistriPerPrec
            End Get
        End Property

        Public ReadOnly Property CorrIVAColumn() As DataColumn
            Get
                Return Me.dcCorrIVA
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

        Public ReadOnly Property FontiRinnoColumn() As DataColumn
            Get
                Return Me.dcFontiRinno
            End Get
        End Property

        Public ReadOnly Property RegForfSuccColumn() As DataColumn
            Get
                Return Me.dcRegForfSucc
            End Get
        End Property

        Public ReadOnly Property FlagAmmIndedColumn() As DataColumn
            Get
                Return Me.dcFlagAmmInded
            End Get
        End Property

        Public ReadOnly Property AltriAmmoIndedColumn() As DataColumn
            Get
                Return Me.dcAltriAmmoInded
            End Get
        End Property

        Public ReadOnly Property PlusvPartEs_DivSuccColumn() As DataColumn
            Get
                Return Me.dcPlusvPartEs_DivSucc
            End Get
        End Property

        Public ReadOnly Property PlusvPartEs_BlackLisColumn() As DataColumn
            Get
                Return Me.dcPlusvPartEs_BlackLis
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_DivSuccColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_DivSucc
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_BlackList
            End Get
        End Property

        Public ReadOnly Property FlagDedArt66c5Column() As DataColumn
            Get
                Return Me.dcFlagDedArt66c5
            End Get
        End Property

        Public ReadOnly Property DedForfAutColumn() As DataColumn
            Get
                Return Me.dcDedForfAut
            End Get
        End Property

        Public ReadOnly Property FlagDedRegioneColumn() As DataColumn
            Get
                Return Me.dcFlagDedRegione
            End Get
        End Property

        Public ReadOnly Property DedAutoRegioneColumn() As DataColumn
            Get
                Return Me.dcDedAutoRegione
            End Get
        End Property

        Public ReadOnly Property AV_ImpEstereC2Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC2
            End Get
        End Property

        Public ReadOnly Property NumModECredColumn() As DataColumn
            Get
                Return Me.dcNumModECred
            End Get
        End Property

        Public ReadOnly Property F130_Art167Column() As DataColumn
            Get
                Return Me.dcF130_Art167
            End Get
        End Property

        Public ReadOnly Property F130_CodIdEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodIdEst
            End Get
        End Property

        Public ReadOnly Property F130_CodEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodEst
            End Get
        End Property

        ''' <summary>
        ''' The F130_Periodo accessors are written from 5 down to 1. The order of properties in the
        ''' class has no effect on the columns' ordinals in Columns, which follow the order in which
        ''' the columns were added.
        ''' </summary>
        Public ReadOnly Property F130_Periodo5Column() As DataColumn
            Get
                Return Me.dcF130_Periodo5
            End Get
        End Property

        Public ReadOnly Property F130_Periodo4Column() As DataColumn
            Get
                Return Me.dcF130_Periodo4
            End Get
        End Property

        Public ReadOnly Property F130_Periodo3Column() As DataColumn
            Get
                Return Me.dcF130_Periodo3
            End Get
        End Property

        Public ReadOnly Property F130_Periodo2Column() As DataColumn
            Get
                Return Me.dcF130_Periodo2
            End Get
        End Property

        Public ReadOnly Property F130_Periodo1Column() As DataColumn
            Get
                Return Me.dcF130_Periodo1
            End Get
        End Property

        Public ReadOnly Property F130_PerdNettaColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNetta
            End Get
        End Property

        Public ReadOnly Property F130_ReddImpColumn() As DataColumn
            Get
                Return Me.dcF130_ReddImp
            End Get
        End Property

        Public ReadOnly Property F130_PerdNettaResColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaRes
            End Get
        End Property

        Public ReadOnly Property Sinistri_c2Column() As DataColumn
            Get
                Return Me.dcSinistri_c2
            End Get
        End Property

        Public ReadOnly Property RisTecniche_c3Column() As DataColumn
            Get
                Return Me.dcRisTecniche_c3
            End Get
        End Property

        Public ReadOnly Property UtiParColumn() As DataColumn
            Get
                Return Me.dcUtiPar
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

        Public ReadOnly Property ReddEsteroColumn() As DataColumn
            Get
                Return Me.dcReddEstero
            End Get
        End Property

        ''' <summary>
        ''' The S37 group has twelve accessors, from S37IncrCap to S37CodEst. S37EccRiportata and
        ''' S37EccRip are two separate columns, not two names for one.
        ''' </summary>
        Public ReadOnly Property S37IncrCapColumn() As DataColumn
            Get
                Return Me.dcS37IncrCap
            End Get
        End Property

        Public ReadOnly Property S37DecrCapColumn() As DataColumn
            Get
                Return Me.dcS37DecrCap
            End Get
        End Property

        Public ReadOnly Property S37RidColumn() As DataColumn
            Get
                Return Me.dcS37Rid
            End Get
        End Property

        Public ReadOnly Property S37DiffColumn() As DataColumn
            Get
                Return Me.dcS37Diff
            End Get
        End Property

        Public ReadOnly Property S37PatrNettoColumn() As DataColumn
            Get
                Return Me.dcS37PatrNetto
            End Get
        End Property

        Public ReadOnly Property S37MinImpColumn() As DataColumn
            Get
                Return Me.dcS37MinImp
            End Get
        End Property

        Public ReadOnly Property S37RendColumn() As DataColumn
            Get
                Return Me.dcS37Rend
            End Get
        End Property

        Public ReadOnly Property S37EccRiportataColumn() As DataColumn
            Get
                Return Me.dcS37EccRiportata
            End Get
        End Property

        Public ReadOnly Property S37RendTotColumn() As DataColumn
            Get
                Return Me.dcS37RendTot
            End Get
        End Property

        Public ReadOnly Property S37RendUtColumn() As DataColumn
            Get
                Return Me.dcS37RendUt
            End Get
        End Property

        Public ReadOnly Property S37EccRipColumn() As DataColumn
            Get
                Return Me.dcS37EccRip
            End Get
        End Property

        Public ReadOnly Property S37CodEstColumn() As DataColumn
            Get
                Return Me.dcS37CodEst
            End Get
        End Property

        Public ReadOnly Property AgevACEColumn() As DataColumn
            Get
                Return Me.dcAgevACE
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property

        ''' <summary>
        ''' This column is the fourth part of the key that FindByKey searches on.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not among the four values FindByKey passes to Rows.Find, so that method
        ''' cannot locate a row by it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is likewise outside the key that FindByKey searches on.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count and Item both read Rows, so their indices agree. With three rows, Count is 3, a
        ''' loop from 0 to Count - 1 visits Item(0), Item(1) and Item(2), and Item(3) throws.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Because Item is declared Default, table(i) in VB is the same call as table.Item(i).
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_006Row

            Get
                ' The index is zero-based and out-of-range values throw. A row in Deleted state
                ' can be returned here, and reading its current values fails.
                Return CType(Me.Rows(index), _740_006Row)
            End Get

        End Property

        ''' <summary>
        ''' The override must return DataTable to match the base signature, so a caller has to cast
        ''' the result back to _740_006DataTable to use the typed column properties.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema without any rows and creates the new table instance.
            Dim dt740_006 As _740_006DataTable = CType(MyBase.Clone, _740_006DataTable)
            ' InitVars runs on the clone so that its cached column fields are set up from the
            ' clone's own schema before any typed column property is used on it.
            dt740_006.InitVars()
            ' Rows of the original stay with the original. Add_740_006Row refuses a row that
            ' belongs to another table, so data must be copied or imported into the clone.
            Return dt740_006
        End Function

        ''' <summary>
        ''' Fill all four key fields (ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc) before
        ''' Add_740_006Row. The key is checked when the row is added, and a primary key column
        ''' cannot be left DBNull.
        ''' </summary>
        Public Function New_740_006Row() As _740_006Row
            ' The new row is detached. It has the table's schema and defaults but is not in Rows,
            ' so it is not found, counted or saved until Add_740_006Row is called.
            Return CType(Me.NewRow, _740_006Row)
        End Function

        ''' <summary>
        ''' After Remove the row object is detached. It can be added back with Add_740_006Row, as
        ''' long as its key is still unique in the table.
        ''' </summary>
        Public Sub Remove_740_006Row(ByVal row As _740_006Row)
            ' Rows.Remove takes the row out of the collection at once rather than marking it
            ' Deleted. No deletion is therefore left pending for a later update of the data
            ' source, and a detached or foreign row makes the call throw.
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' After a successful Add the row is in Added state and counted by Count, and FindByKey can
        ''' find it by its four key values.
        ''' </summary>
        Public Sub Add_740_006Row(ByVal row As _740_006Row)
            ' Rows.Add throws if the row already belongs to this or another table, or if its key
            ' duplicates an existing row's key.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Implementing IEnumerable lets For Each run over the table itself. Adding or removing
        ''' rows inside such a loop makes the enumerator throw on its next step.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as DataRow. Because of NewRowFromBuilder, each one
            ' can be cast to _740_006Row, including rows in Deleted state.
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates, whether by NewRow or while loading, is built here as a
        ''' _740_006Row. The CType casts in Item, New_740_006Row and FindByKey rely on this and
        ''' would fail if a plain DataRow were returned.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' A new object is built on every call, so each NewRow or each loaded record gets its
            ' own _740_006Row and no row instance is reused.
            Return New _740_006Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates, so that ADO.NET row arrays and
        ''' typed access agree.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' The type comes from GetType rather than from an instance, so the answer holds even
            ' when the table has no rows.
            Return GetType(_740_006Row)
        End Function

        ''' <summary>
        ''' Example: FindByKey("P1", "C1", "M1", "1") returns the row whose four key columns hold
        ''' those strings. If the table's CaseSensitive setting is False, which is the ADO.NET
        ''' default, "p1" also matches "P1".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_006Row
            ' The values must be passed in the order of the table's primary key columns:
            ' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. Rows.Find throws if the table has
            ' no primary key defined. It returns Nothing when no row matches, and the cast passes
            ' that through, so callers must test for Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_006Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend so that rows are only built through NewRowFromBuilder, which supplies a builder
        ''' for this table type.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to the builder's table. Me.Table is only
            ' available after this call, which is why the cached table reference is set next.
            MyBase.New(rb)

            ' The cast assumes the builder came from a _740_006DataTable, which NewRowFromBuilder
            ' guarantees. The cached reference is not updated if the table is cloned, so a row
            ' always refers to the table that built it.
            dt740_006 = CType(Me.Table, _740_006DataTable)

        End Sub

        ''' <summary>
        ''' Every row property goes through dt740_006 and that table's column properties, so it
        ''' reads the column set of the table that built the row.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(dt740_006.FLAGColumn)
            End Get

            Set(ByVal Value As String)
                ' The setter adds no check of its own, unlike Calc_F. Whatever string is given is
                ' handed to SetField.
                SetField(dt740_006.FLAGColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' DatVar and OraVar are typed String, so the caller produces and parses any date or time
        ''' format. These accessors neither convert nor validate it.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(dt740_006.DatVarColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.DatVarColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' OraVar is written separately from DatVar. Setting one does not update the other.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(dt740_006.OraVarColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.OraVarColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' FlagEdit is a String like FLAG, and no allowed-value list is checked here, unlike the
        ''' Calc_F setter.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(dt740_006.FlagEditColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.FlagEditColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three parts of the key used by
        ''' FindByKey. Changing them on a row already in the table changes which key finds it.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(dt740_006.ChiavePadreColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.ChiavePadreColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' ChiaveCustom is part of the key. While constraints are enforced, an assignment can fail
        ''' if the new value gives the row the same four-part key as another row already in the
        ''' table.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(dt740_006.ChiaveCustomColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.ChiaveCustomColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' The same holds for ChiaveMov, since it is the third of the four key parts.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(dt740_006.ChiaveMovColumn)
            End Get

            Set(ByVal Value As String)
                SetField(dt740_006.ChiaveMovColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' Provenienza and Calc_F are the only Int16 fields in this row class, and both are read
        ''' through GetFieldShort.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                ' Int16 field. Assigning a value outside the Int16 range fails at the caller's
                ' conversion, before SetField is reached.
                Return GetFieldShort(dt740_006.ProvenienzaColumn)
            End Get

            Set(ByVal Value As Int16)
                ' There is no list check here, unlike Calc_F, so any Int16 reaches SetField.
                SetField(dt740_006.ProvenienzaColumn, Value)
            End Set

        End Property

        Public Property Calc_F() As Int16
            Get
                ' Reads are not checked. A value stored through SetField directly or loaded from
                ' the data source is returned as is, even if the setter would refuse it.
                Return GetFieldShort(dt740_006.Calc_FColumn)
            End Get

            Set(ByVal Value As Int16)
                ' Only the values 0 and 1 pass this check. It is a substring test against "0|1",
                ' but an Int16 prints as digits with an optional minus sign, so "10", "-1" and
                ' every other value are not substrings and are refused. If this check changes,
                ' keep it an exact match, or a value such as "|" could slip through.
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' A refused value only raises a blocking message box. No exception is thrown
                    ' and the stored value is left unchanged, so a caller cannot tell the
                    ' assignment was dropped except by reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 740_006", Value.ToString()))
                    ' Exit Property keeps the refused value out. Without it, execution would fall
                    ' through to SetField and store the value right after the message.
                    Exit Property
                End If
                ' This line is reached only for 0 and 1. Example: assigning 1 stores 1, while
                ' assigning 2 shows the message and leaves the old value in place.
                SetField(dt740_006.Calc_FColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' UtileLordo and PerditaLordo are the Decimal fields of this row class. Each also has a
        ''' read-only overload that takes the flag passed to GetFieldDec.
        ''' </summary>
        Public Property UtileLordo() As Decimal
            Get
                ' The parameterless form always passes False as the flag to GetFieldDec. The
                ' overload below lets the caller choose the flag.
                Return GetFieldDec(dt740_006.UtileLordoColumn, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The setter takes no flag, so the stored value is the same whichever flag a later
                ' read passes to GetFieldDec.
                SetField(dt740_006.UtileLordoColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' VB tells the two forms apart by their argument list. row.UtileLordo reads with False,
        ''' and row.UtileLordo(True) calls this read-only form.
        ''' </summary>
        Public ReadOnly Property UtileLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(dt740_006.UtileLordoColumn, bolNegative)
            End Get
        End Property

        Public Property PerditaLordo() As Decimal
            Get
                ' As with UtileLordo, the parameterless form always passes False as the flag. Use
                ' the overload to pass a different flag.
                Return GetFieldDec(dt740_006.PerditaLordoColumn, False)
            End Get

            Set(ByVal Value As Decimal)
                ' As for UtileLordo, the value is stored as given, and the flag is only passed on
                ' reads.
                SetField(dt740_006.PerditaLordoColumn, Value)
            End Set

        End Property

        ''' <summary>
        ''' This follows the same pairing as UtileLordo: row.PerditaLordo(True) picks this read-only
        ''' overload, while the plain property passes False.
        ''' </summary>
        Public ReadOnly Property PerditaLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(dt740_006.PerditaLordoColumn, bolNegative)
            End Get
        End Property

    End Class


End Class

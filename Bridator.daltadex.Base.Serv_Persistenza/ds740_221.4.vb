Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase


    Partial Public Class _740_221DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each Column property returns the DataColumn held for this table instance. Callers can
        ''' then index rows, build sort or filter expressions and map adapters by column object
        ''' rather than by a name string. After Clone each property returns the clone's own column,
        ''' not the source's.
        ''' </summary>
        Public ReadOnly Property NumMod073Column() As DataColumn
            Get
                ' The field object itself is returned, not a copy, so schema changes made through
                ' it act on this table for all of its rows. For instance, a DefaultValue set on
                ' this column is the value New_740_221Row puts into rows created afterwards.
                Return Me.dcNumMod073
            End Get
        End Property

        Public ReadOnly Property NumMod076Column() As DataColumn
            Get
                ' This property reads the field rather than looking the column up by name, so it
                ' stays valid after the column is renamed through the returned object. Code that
                ' finds columns by a literal name string would stop finding it.
                Return Me.dcNumMod076
            End Get
        End Property

        Public ReadOnly Property TD22Parz_LD544Column() As DataColumn
            Get
                ' The returned column belongs to this table only. Indexing a row of another
                ' instance with it, such as a row of a Clone, makes the DataRow indexer throw
                ' ArgumentException. Always take the column from the same table as the row.
                Return Me.dcTD22Parz_LD544
            End Get
        End Property

        Public ReadOnly Property TD27Parz_LD546Column() As DataColumn
            Get
                ' The Ordinal of the returned column can shift when other columns are added or
                ' removed. This property stays tied to the same object, so code that uses it never
                ' depends on a position.
                Return Me.dcTD27Parz_LD546
            End Get
        End Property

        Public ReadOnly Property TD_ImportoColumn() As DataColumn
            Get
                ' Select, Compute and DataView filters take text, so build those strings from
                ' TD_ImportoColumn.ColumnName rather than a literal. A renamed column is then
                ' still matched, whereas a stale literal makes the expression fail with
                ' EvaluateException for an unknown column.
                Return Me.dcTD_Importo
            End Get
        End Property

        Public ReadOnly Property TD379_RedProdEstColumn() As DataColumn
            Get
                Return Me.dcTD379_RedProdEst
            End Get
        End Property

        Public ReadOnly Property TD380_ImpEstDefColumn() As DataColumn
            Get
                Return Me.dcTD380_ImpEstDef
            End Get
        End Property

        Public ReadOnly Property TD398_TrattErogColumn() As DataColumn
            Get
                Return Me.dcTD398_TrattErog
            End Get
        End Property

        Public ReadOnly Property TD399_TrattNoErogColumn() As DataColumn
            Get
                Return Me.dcTD399_TrattNoErog
            End Get
        End Property

        Public ReadOnly Property TD400_TrattRecupColumn() As DataColumn
            Get
                Return Me.dcTD400_TrattRecup
            End Get
        End Property

        Public ReadOnly Property TD412_ContrDedColumn() As DataColumn
            Get
                ' The current value of a row in Deleted state cannot be read.
                ' Row(TD412_ContrDedColumn, DataRowVersion.Original) still returns the value the
                ' row had when changes were last accepted, which helps when walking rows through
                ' Item or the enumerator.
                Return Me.dcTD412_ContrDed
            End Get
        End Property

        Public ReadOnly Property TD413_ContrNoDedColumn() As DataColumn
            Get
                Return Me.dcTD413_ContrNoDed
            End Get
        End Property

        Public ReadOnly Property TD416_VersAnnoColumn() As DataColumn
            Get
                Return Me.dcTD416_VersAnno
            End Get
        End Property

        Public ReadOnly Property TD417_ImpEccColumn() As DataColumn
            Get
                Return Me.dcTD417_ImpEcc
            End Get
        End Property

        Public ReadOnly Property TD418_ImpTotColumn() As DataColumn
            Get
                Return Me.dcTD418_ImpTot
            End Get
        End Property

        Public ReadOnly Property TD419_DifferenzialeColumn() As DataColumn
            Get
                Return Me.dcTD419_Differenziale
            End Get
        End Property

        Public ReadOnly Property TDTot_AmmontareColumn() As DataColumn
            Get
                ' Row.IsNull(TDTot_AmmontareColumn) tells whether the value is DBNull before it is
                ' read. The test goes by column object, so it throws ArgumentException when given
                ' a column of another table.
                Return Me.dcTDTot_Ammontare
            End Get
        End Property

        Public ReadOnly Property TD485_RedditiColumn() As DataColumn
            Get
                Return Me.dcTD485_Redditi
            End Get
        End Property

        Public ReadOnly Property TD487_RitColumn() As DataColumn
            Get
                Return Me.dcTD487_Rit
            End Get
        End Property

        Public ReadOnly Property TD488_RitSospColumn() As DataColumn
            Get
                Return Me.dcTD488_RitSosp
            End Get
        End Property

        Public ReadOnly Property TD524_DetrColumn() As DataColumn
            Get
                Return Me.dcTD524_Detr
            End Get
        End Property

        Public ReadOnly Property TD543_RitColumn() As DataColumn
            Get
                Return Me.dcTD543_Rit
            End Get
        End Property

        Public ReadOnly Property TD544_AddRegColumn() As DataColumn
            Get
                ' Changing DataType on the returned column throws ArgumentException once the
                ' column holds data. Any type change has to happen before rows are added or
                ' filled.
                Return Me.dcTD544_AddReg
            End Get
        End Property

        Public ReadOnly Property TD545_AddComAccPrecColumn() As DataColumn
            Get
                Return Me.dcTD545_AddComAccPrec
            End Get
        End Property

        Public ReadOnly Property TD546_AddComSalPrecColumn() As DataColumn
            Get
                Return Me.dcTD546_AddComSalPrec
            End Get
        End Property

        Public ReadOnly Property TD547_RitSospColumn() As DataColumn
            Get
                Return Me.dcTD547_RitSosp
            End Get
        End Property

        Public ReadOnly Property TD548_AddRegSosColumn() As DataColumn
            Get
                Return Me.dcTD548_AddRegSos
            End Get
        End Property

        Public ReadOnly Property TD549_AddComAccSosColumn() As DataColumn
            Get
                Return Me.dcTD549_AddComAccSos
            End Get
        End Property

        Public ReadOnly Property TD550_AddComSalSosColumn() As DataColumn
            Get
                Return Me.dcTD550_AddComSalSos
            End Get
        End Property

        Public ReadOnly Property TD552_AmmColumn() As DataColumn
            Get
                ' If rows already hold DBNull in this column, setting AllowDBNull to False fails
                ' with DataException. Once it is False, storing DBNull through a row throws
                ' NoNullAllowedException.
                Return Me.dcTD552_Amm
            End Get
        End Property

        Public ReadOnly Property TD561_QuotaEsColumn() As DataColumn
            Get
                Return Me.dcTD561_QuotaEs
            End Get
        End Property

        Public ReadOnly Property TD562_QuotaImpColumn() As DataColumn
            Get
                Return Me.dcTD562_QuotaImp
            End Get
        End Property

        Public ReadOnly Property TD563_RitColumn() As DataColumn
            Get
                Return Me.dcTD563_Rit
            End Get
        End Property

        Public ReadOnly Property TD564_AddRegColumn() As DataColumn
            Get
                Return Me.dcTD564_AddReg
            End Get
        End Property

        Public ReadOnly Property TD565_RitSospColumn() As DataColumn
            Get
                Return Me.dcTD565_RitSosp
            End Get
        End Property

        Public ReadOnly Property TD566_AddRegSosColumn() As DataColumn
            Get
                Return Me.dcTD566_AddRegSos
            End Get
        End Property

        Public ReadOnly Property TD615_PremiImpSosColumn() As DataColumn
            Get
                ' After ReadOnly is set to True on the returned column, assigning to it on rows
                ' already in the table throws ReadOnlyException. Rows still detached after
                ' New_740_221Row can be assigned until they are added.
                Return Me.dcTD615_PremiImpSos
            End Get
        End Property

        Public ReadOnly Property TD616_BenefitColumn() As DataColumn
            Get
                Return Me.dcTD616_Benefit
            End Get
        End Property

        Public ReadOnly Property TD617_ImpSostColumn() As DataColumn
            Get
                Return Me.dcTD617_ImpSost
            End Get
        End Property

        Public ReadOnly Property TD618_ImpSostSosColumn() As DataColumn
            Get
                Return Me.dcTD618_ImpSostSos
            End Get
        End Property

        Public ReadOnly Property TD619_PremiTassOrdColumn() As DataColumn
            Get
                Return Me.dcTD619_PremiTassOrd
            End Get
        End Property

        Public ReadOnly Property TD620_BenefitTuirColumn() As DataColumn
            Get
                Return Me.dcTD620_BenefitTuir
            End Get
        End Property

        Public ReadOnly Property TDTot_PremiImpSosColumn() As DataColumn
            Get
                ' For a String column, MaxLength limits every stored value. With MaxLength set to
                ' 5, assigning a 6-character text through the row indexer throws
                ' ArgumentException.
                Return Me.dcTDTot_PremiImpSos
            End Get
        End Property

        Public ReadOnly Property TDTot_BenefitColumn() As DataColumn
            Get
                Return Me.dcTDTot_Benefit
            End Get
        End Property

        Public ReadOnly Property TDTot_ImpSostColumn() As DataColumn
            Get
                Return Me.dcTDTot_ImpSost
            End Get
        End Property

        Public ReadOnly Property TDTot_ImpSostSosColumn() As DataColumn
            Get
                Return Me.dcTDTot_ImpSostSos
            End Get
        End Property

        Public ReadOnly Property TDTot_PremiTassOrdColumn() As DataColumn
            Get
                Return Me.dcTDTot_PremiTassOrd
            End Get
        End Property

        Public ReadOnly Property TDTot_BenefitTuirColumn() As DataColumn
            Get
                Return Me.dcTDTot_BenefitTuir
            End Get
        End Property

        Public ReadOnly Property TD801_IndColumn() As DataColumn
            Get
                ' Setting Unique to True adds a UniqueConstraint on this single column, separate
                ' from the four-part key used by FindByKey. Existing duplicate values make the
                ' assignment fail, and later duplicates are rejected when rows are added or
                ' edited.
                Return Me.dcTD801_Ind
            End Get
        End Property

        Public ReadOnly Property TD804_RitOperColumn() As DataColumn
            Get
                Return Me.dcTD804_RitOper
            End Get
        End Property

        Public ReadOnly Property TD805_RitSospColumn() As DataColumn
            Get
                Return Me.dcTD805_RitSosp
            End Get
        End Property

        Public ReadOnly Property TD824_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD824_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD828_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD828_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD830_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD830_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD832_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD832_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD839_TFRMaturColumn() As DataColumn
            Get
                ' Removing this column through Columns.Remove leaves the field pointing at a
                ' column whose Table is Nothing. This property then still returns it, and indexing
                ' rows with it throws ArgumentException.
                Return Me.dcTD839_TFRMatur
            End Get
        End Property

        Public ReadOnly Property TD840_TFRErogColumn() As DataColumn
            Get
                Return Me.dcTD840_TFRErog
            End Get
        End Property

        Public ReadOnly Property TD844_TFRErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD844_TFRErogPrec
            End Get
        End Property

        Public ReadOnly Property TD846_TFRFondoColumn() As DataColumn
            Get
                Return Me.dcTD846_TFRFondo
            End Get
        End Property

        Public ReadOnly Property TD848_RiduzFondoColumn() As DataColumn
            Get
                Return Me.dcTD848_RiduzFondo
            End Get
        End Property

        Public ReadOnly Property TD849_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD849_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD851_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD851_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD861_TFRMaturColumn() As DataColumn
            Get
                Return Me.dcTD861_TFRMatur
            End Get
        End Property

        Public ReadOnly Property TD862_TFRErogColumn() As DataColumn
            Get
                ' A DataView sort on this column takes ColumnName text, optionally followed by ASC
                ' or DESC. For example, TD862_TFRErogColumn.ColumnName & " DESC" orders rows by
                ' the column's own type, numerically for numbers and textually for strings.
                Return Me.dcTD862_TFRErog
            End Get
        End Property

        Public ReadOnly Property TD866_TFRErogColumn() As DataColumn
            Get
                Return Me.dcTD866_TFRErog
            End Get
        End Property

        Public ReadOnly Property TD868_TFRFondoColumn() As DataColumn
            Get
                Return Me.dcTD868_TFRFondo
            End Get
        End Property

        Public ReadOnly Property TD869_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD869_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD871_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD871_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD876_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD876_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD878_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD878_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD882_TFRPensColumn() As DataColumn
            Get
                ' Setting Expression on the returned column turns it into a computed column and
                ' makes it read-only. Direct assignments on added rows are then rejected with
                ' ReadOnlyException, and the value is recalculated from the other columns.
                Return Me.dcTD882_TFRPens
            End Get
        End Property

        Public ReadOnly Property TD884_AmmErogColumn() As DataColumn
            Get
                Return Me.dcTD884_AmmErog
            End Get
        End Property

        Public ReadOnly Property TD886_ErogPrecColumn() As DataColumn
            Get
                Return Me.dcTD886_ErogPrec
            End Get
        End Property

        Public ReadOnly Property TD888_RedImpColumn() As DataColumn
            Get
                Return Me.dcTD888_RedImp
            End Get
        End Property

        Public ReadOnly Property TD890_RetrMedColumn() As DataColumn
            Get
                Return Me.dcTD890_RetrMed
            End Get
        End Property

        Public ReadOnly Property TD892_ErogCessColumn() As DataColumn
            Get
                Return Me.dcTD892_ErogCess
            End Get
        End Property

        Public ReadOnly Property TD893_TotImponColumn() As DataColumn
            Get
                Return Me.dcTD893_TotImpon
            End Get
        End Property

        Public ReadOnly Property TD894_RedRifColumn() As DataColumn
            Get
                Return Me.dcTD894_RedRif
            End Get
        End Property

        Public ReadOnly Property TD898_RidColumn() As DataColumn
            Get
                ' Caption returns ColumnName while it is unset. Changing Caption on the returned
                ' column leaves ColumnName, and therefore the names the row properties pass along,
                ' unchanged.
                Return Me.dcTD898_Rid
            End Get
        End Property

        Public ReadOnly Property TD899_TotImponColumn() As DataColumn
            Get
                Return Me.dcTD899_TotImpon
            End Get
        End Property

        Public ReadOnly Property TD900_ImpComplColumn() As DataColumn
            Get
                Return Me.dcTD900_ImpCompl
            End Get
        End Property

        Public ReadOnly Property TD901_DetrImpColumn() As DataColumn
            Get
                Return Me.dcTD901_DetrImp
            End Get
        End Property

        Public ReadOnly Property TD902_DecretoColumn() As DataColumn
            Get
                Return Me.dcTD902_Decreto
            End Get
        End Property

        Public ReadOnly Property TD903_RitOperPrecColumn() As DataColumn
            Get
                Return Me.dcTD903_RitOperPrec
            End Get
        End Property

        Public ReadOnly Property TD904_RitPrecSospColumn() As DataColumn
            Get
                Return Me.dcTD904_RitPrecSosp
            End Get
        End Property

        Public ReadOnly Property TD905_RitOperColumn() As DataColumn
            Get
                Return Me.dcTD905_RitOper
            End Get
        End Property

        Public ReadOnly Property TD906_RitSospColumn() As DataColumn
            Get
                Return Me.dcTD906_RitSosp
            End Get
        End Property

        Public ReadOnly Property TD907_AnnoCorrColumn() As DataColumn
            Get
                ' Between BeginEdit and EndEdit, row(TD907_AnnoCorrColumn,
                ' DataRowVersion.Proposed) reads the value being edited. Reading a version the row
                ' lacks throws VersionNotFoundException, so check HasVersion first.
                Return Me.dcTD907_AnnoCorr
            End Get
        End Property

        Public ReadOnly Property TD908_AnniPrecColumn() As DataColumn
            Get
                Return Me.dcTD908_AnniPrec
            End Get
        End Property

        Public ReadOnly Property TD909_CompColumn() As DataColumn
            Get
                Return Me.dcTD909_Comp
            End Get
        End Property

        Public ReadOnly Property TD910_RitPostColumn() As DataColumn
            Get
                Return Me.dcTD910_RitPost
            End Get
        End Property

        Public ReadOnly Property TD911_RivTFRColumn() As DataColumn
            Get
                Return Me.dcTD911_RivTFR
            End Get
        End Property

        Public ReadOnly Property TD913_DetrAnnoColumn() As DataColumn
            Get
                Return Me.dcTD913_DetrAnno
            End Get
        End Property

        Public ReadOnly Property TD920_ImpSostRivTFRColumn() As DataColumn
            Get
                Return Me.dcTD920_ImpSostRivTFR
            End Get
        End Property

        Public ReadOnly Property TI4_ImpPrevColumn() As DataColumn
            Get
                Return Me.dcTI4_ImpPrev
            End Get
        End Property

        Public ReadOnly Property TI6_ConLavTratColumn() As DataColumn
            Get
                Return Me.dcTI6_ConLavTrat
            End Get
        End Property

        Public ReadOnly Property TI18_TotImpColumn() As DataColumn
            Get
                ' Row.SetColumnError(TI18_TotImpColumn, text) marks this column on one row. The
                ' row's HasErrors then turns True, and the table's GetErrors lists that row until
                ' the error is cleared.
                Return Me.dcTI18_TotImp
            End Get
        End Property

        Public ReadOnly Property TI19_TotContrColumn() As DataColumn
            Get
                Return Me.dcTI19_TotContr
            End Get
        End Property

        Public ReadOnly Property TI21_TotImpTFSColumn() As DataColumn
            Get
                Return Me.dcTI21_TotImpTFS
            End Get
        End Property

        Public ReadOnly Property TI22_TotContrTFSColumn() As DataColumn
            Get
                Return Me.dcTI22_TotContrTFS
            End Get
        End Property

        Public ReadOnly Property TI24_TotImpTFRColumn() As DataColumn
            Get
                Return Me.dcTI24_TotImpTFR
            End Get
        End Property

        Public ReadOnly Property TI25_TotContrTFRColumn() As DataColumn
            Get
                Return Me.dcTI25_TotContrTFR
            End Get
        End Property

        Public ReadOnly Property TI26_UltElImpTFRColumn() As DataColumn
            Get
                Return Me.dcTI26_UltElImpTFR
            End Get
        End Property

        Public ReadOnly Property TI27_UltElContrTFRColumn() As DataColumn
            Get
                Return Me.dcTI27_UltElContrTFR
            End Get
        End Property

        Public ReadOnly Property TI28_TotImpCasColumn() As DataColumn
            Get
                Return Me.dcTI28_TotImpCas
            End Get
        End Property

        Public ReadOnly Property TI29_TotContrCasColumn() As DataColumn
            Get
                Return Me.dcTI29_TotContrCas
            End Get
        End Property

        Public ReadOnly Property TI31_TotImpColumn() As DataColumn
            Get
                Return Me.dcTI31_TotImp
            End Get
        End Property

        Public ReadOnly Property TI32_TotContrColumn() As DataColumn
            Get
                ' Handlers of the table's ColumnChanging and ColumnChanged events receive the
                ' column object in e.Column. Comparing it by reference with TI32_TotContrColumn
                ' identifies a change to this column without matching on names.
                Return Me.dcTI32_TotContr
            End Get
        End Property

        Public ReadOnly Property TI34_ImpENAMColumn() As DataColumn
            Get
                Return Me.dcTI34_ImpENAM
            End Get
        End Property

        Public ReadOnly Property TI35_TotContrENAMColumn() As DataColumn
            Get
                Return Me.dcTI35_TotContrENAM
            End Get
        End Property

        Public ReadOnly Property TI47_ContTrattColumn() As DataColumn
            Get
                Return Me.dcTI47_ContTratt
            End Get
        End Property

        Public ReadOnly Property TI55_RedditoColumn() As DataColumn
            Get
                Return Me.dcTI55_Reddito
            End Get
        End Property

        Public ReadOnly Property TI60_ImpPrevColumn() As DataColumn
            Get
                Return Me.dcTI60_ImpPrev
            End Get
        End Property

        Public ReadOnly Property TI62_ContrLavTrattColumn() As DataColumn
            Get
                Return Me.dcTI62_ContrLavTratt
            End Get
        End Property

        Public ReadOnly Property TA7_ImpNoSogColumn() As DataColumn
            Get
                Return Me.dcTA7_ImpNoSog
            End Get
        End Property

        Public ReadOnly Property TA34_ContrPrevSoggColumn() As DataColumn
            Get
                Return Me.dcTA34_ContrPrevSogg
            End Get
        End Property

        Public ReadOnly Property TA35_ContrPrevPercColumn() As DataColumn
            Get
                ' Merge matches columns between tables by ColumnName, not by object. This column
                ' therefore receives values from a source column of the same name, and gets none
                ' if the names differ.
                Return Me.dcTA35_ContrPrevPerc
            End Get
        End Property

        Public ReadOnly Property TA53_ImponibileColumn() As DataColumn
            Get
                Return Me.dcTA53_Imponibile
            End Get
        End Property

        Public ReadOnly Property TA54_RitTitAccColumn() As DataColumn
            Get
                Return Me.dcTA54_RitTitAcc
            End Get
        End Property

        Public ReadOnly Property TA55_RitTitImpColumn() As DataColumn
            Get
                Return Me.dcTA55_RitTitImp
            End Get
        End Property

        Public ReadOnly Property TA56_RitSospColumn() As DataColumn
            Get
                Return Me.dcTA56_RitSosp
            End Get
        End Property

        Public ReadOnly Property TA57_AddRegAccColumn() As DataColumn
            Get
                Return Me.dcTA57_AddRegAcc
            End Get
        End Property

        Public ReadOnly Property TA58_AddRegImpColumn() As DataColumn
            Get
                Return Me.dcTA58_AddRegImp
            End Get
        End Property

        Public ReadOnly Property TA59_AddRegSosColumn() As DataColumn
            Get
                Return Me.dcTA59_AddRegSos
            End Get
        End Property

        Public ReadOnly Property TA60_AddComAccColumn() As DataColumn
            Get
                Return Me.dcTA60_AddComAcc
            End Get
        End Property

        Public ReadOnly Property TA61_AddComImpColumn() As DataColumn
            Get
                Return Me.dcTA61_AddComImp
            End Get
        End Property

        Public ReadOnly Property TA62_AddComSosColumn() As DataColumn
            Get
                Return Me.dcTA62_AddComSos
            End Get
        End Property

        Public ReadOnly Property TA102_SomErogColumn() As DataColumn
            Get
                Return Me.dcTA102_SomErog
            End Get
        End Property

        Public ReadOnly Property TA103_RitOperColumn() As DataColumn
            Get
                Return Me.dcTA103_RitOper
            End Get
        End Property

        Public ReadOnly Property TA131_SomCorrColumn() As DataColumn
            Get
                Return Me.dcTA131_SomCorr
            End Get
        End Property

        Public ReadOnly Property TA132_RitOperColumn() As DataColumn
            Get
                Return Me.dcTA132_RitOper
            End Get
        End Property

        Public ReadOnly Property TA133_SomCorrColumn() As DataColumn
            Get
                Return Me.dcTA133_SomCorr
            End Get
        End Property

        Public ReadOnly Property TA134_RitOperColumn() As DataColumn
            Get
                Return Me.dcTA134_RitOper
            End Get
        End Property

        Public ReadOnly Property TB19_ImpCorrColumn() As DataColumn
            Get
                Return Me.dcTB19_ImpCorr
            End Get
        End Property

        Public ReadOnly Property TB20_RitOperColumn() As DataColumn
            Get
                Return Me.dcTB20_RitOper
            End Get
        End Property

        Public ReadOnly Property CodFisAnaColumn() As DataColumn
            Get
                ' Searching on this column goes through Select with a filter built from its
                ' ColumnName, because FindByKey takes no value for it. Inside the quoted filter
                ' text, an apostrophe in the value must be doubled, e.g. ab'c is written 'ab''c'.
                Return Me.dcCodFisAna
            End Get
        End Property

        Public ReadOnly Property CognomeAnaColumn() As DataColumn
            Get
                Return Me.dcCognomeAna
            End Get
        End Property

        Public ReadOnly Property NomeAnaColumn() As DataColumn
            Get
                Return Me.dcNomeAna
            End Get
        End Property

        Public ReadOnly Property NumIns263Column() As DataColumn
            Get
                Return Me.dcNumIns263
            End Get
        End Property

        Public ReadOnly Property NumIns264Column() As DataColumn
            Get
                Return Me.dcNumIns264
            End Get
        End Property

        Public ReadOnly Property NumIns262Column() As DataColumn
            Get
                Return Me.dcNumIns262
            End Get
        End Property

        Public ReadOnly Property NumIns265Column() As DataColumn
            Get
                Return Me.dcNumIns265
            End Get
        End Property

        Public ReadOnly Property NumIns266Column() As DataColumn
            Get
                Return Me.dcNumIns266
            End Get
        End Property

        Public ReadOnly Property NumIns261Column() As DataColumn
            Get
                Return Me.dcNumIns261
            End Get
        End Property

        Public ReadOnly Property StampataxZoomColumn() As DataColumn
            Get
                Return Me.dcStampataxZoom
            End Get
        End Property

        Public ReadOnly Property ScaricataxZoomColumn() As DataColumn
            Get
                Return Me.dcScaricataxZoom
            End Get
        End Property

        Public ReadOnly Property LD781_RedSportDilIndColumn() As DataColumn
            Get
                Return Me.dcLD781_RedSportDilInd
            End Get
        End Property

        Public ReadOnly Property LD782_RedDilUnderIndColumn() As DataColumn
            Get
                Return Me.dcLD782_RedDilUnderInd
            End Get
        End Property

        Public ReadOnly Property LD783_RedSportIndColumn() As DataColumn
            Get
                Return Me.dcLD783_RedSportInd
            End Get
        End Property

        Public ReadOnly Property LD784_RedSportDilDetColumn() As DataColumn
            Get
                Return Me.dcLD784_RedSportDilDet
            End Get
        End Property

        Public ReadOnly Property LD785_RedDilUnderDetColumn() As DataColumn
            Get
                Return Me.dcLD785_RedDilUnderDet
            End Get
        End Property

        Public ReadOnly Property LD786_RedSportDetColumn() As DataColumn
            Get
                Return Me.dcLD786_RedSportDet
            End Get
        End Property

        Public ReadOnly Property LD651_RedSetTurColumn() As DataColumn
            Get
                Return Me.dcLD651_RedSetTur
            End Get
        End Property

        Public ReadOnly Property LD652_ManceAssogSostColumn() As DataColumn
            Get
                Return Me.dcLD652_ManceAssogSost
            End Get
        End Property

        Public ReadOnly Property LD653_ImpostaSostColumn() As DataColumn
            Get
                Return Me.dcLD653_ImpostaSost
            End Get
        End Property

        Public ReadOnly Property LD655_ManceAssogOrdColumn() As DataColumn
            Get
                Return Me.dcLD655_ManceAssogOrd
            End Get
        End Property

        Public ReadOnly Property RipDatiColumn() As DataColumn
            Get
                ' Like every column property here, it returns the same object on each call while
                ' the field is unchanged. Callers may therefore keep the reference for a loop
                ' instead of calling the property per row.
                Return Me.dcRipDati
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth and last value of the key searched by FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' If this column holds text, Find compares it as text under the table's
                ' CaseSensitive setting. The values "1" and "01" are then different keys, and a
                ' lookup with the wrong form returns Nothing.
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' FindByKey takes no value for this column. Finding a row by it needs Select or a
                ' DataView RowFilter built from its ColumnName, and either may return several
                ' rows.
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is not part of the key searched by FindByKey, so rows differing only here
        ''' still clash on the primary key.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Loops by position run from 0 to Count - 1 with Item. With 3 rows the last valid index is
        ''' 2, and index 3 is out of range.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows marked Deleted but not yet accepted as well. Count can therefore
                ' exceed the number of rows whose current values are readable, e.g. 5 rows with 1
                ' deleted still gives 5.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Item is the Default property, so tbl(1) reads the second row. Positions shift after
        ''' Remove_740_221Row: removing the row at 0 makes the former tbl(1) become tbl(0).
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_221Row
            Get
                ' Zero-based position in Rows, valid from 0 to Count - 1; outside that range the
                ' collection throws IndexOutOfRangeException. The row returned may be in Deleted
                ' state.
                Return CType(Me.Rows(index), _740_221Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone creates the copy through CreateInstance, which yields this same
            ' runtime type, so the cast holds. The copy carries the schema, constraints and key
            ' but no rows.
            Dim cln As _740_221DataTable = CType(MyBase.Clone, _740_221DataTable)
            ' InitVars must run on the copy before it is returned. Every Column property and every
            ' row property of the clone reads that copy's own dc fields, and DataTable.Clone knows
            ' nothing of this class's setup.
            cln.InitVars()
            ' The result is typed DataTable, as the override requires. Cast it back to
            ' _740_221DataTable to reach Count, FindByKey, Item and the Column properties of the
            ' copy.
            Return cln
        End Function

        ''' <summary>
        ''' NewRow also raises the table's TableNewRow event before returning. A row obtained here
        ''' and never added leaves nothing behind in Rows.
        ''' </summary>
        Public Function New_740_221Row() As _740_221Row
            ' The new row is detached: it holds the column defaults but is not in Rows. It is not
            ' counted by Count or found by FindByKey until it is passed to Add_740_221Row.
            Return CType(Me.NewRow, _740_221Row)
        End Function

        ''' <summary>
        ''' Rows.Remove throws ArgumentException when the row is not in this table's Rows. After it
        ''' returns, Count is one lower, e.g. 5 becomes 4. Delete, by contrast, keeps the row
        ''' counted until AcceptChanges.
        ''' </summary>
        Public Sub Remove_740_221Row(ByVal row As _740_221Row)
            ' Rows.Remove deletes the row and accepts that change at once, so it leaves the
            ' collection with no pending delete. A later adapter update therefore removes nothing
            ' from the store. Use Delete on the row when the removal must be saved.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' A Nothing row throws ArgumentNullException. After a successful Add the row's state is
        ''' Added and Count grows by one, e.g. from 4 to 5, and FindByKey can locate the row by its
        ''' four key values.
        ''' </summary>
        Public Sub Add_740_221Row(ByVal row As _740_221Row)
            ' Add throws ArgumentException when the row already belongs to this or another table.
            ' It throws ConstraintException when the four key values duplicate a row already
            ' present.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adding or removing rows inside a For Each over this enumerator throws
        ''' InvalidOperationException on the next step. Calling Delete keeps the row in Rows, so it
        ''' does not break the loop.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, so items arrive as Object and need a cast to
            ' _740_221Row. Rows in Deleted state are included, and reading their current values
            ' throws DeletedRowInaccessibleException.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The builder carries the owning table. The row constructor passes it on to the base
        ''' class, which is what later lets the row read Me.Table and cache it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow, adapter fills, ReadXml and ImportRow all create rows through this override,
            ' so every row in the table is a _740_221Row. The casts in Item and New_740_221Row
            ' rely on that.
            Return New _740_221Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type to allocate typed row arrays, for example the arrays Select
            ' returns. It must name the same class that NewRowFromBuilder builds, or storing rows
            ' in those arrays fails.
            Return GetType(_740_221Row)
        End Function

        ''' <summary>
        ''' Looks up one row by its full four-part key; partial keys are not supported, so every
        ''' part must be given.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_221Row
            ' The values must follow the table's PrimaryKey column order: ChiavePadre,
            ' ChiaveCustom, ChiaveMov, Sys_NumArc. Rows.Find throws MissingPrimaryKeyException
            ' when the table has no primary key. It throws ArgumentException when the key is not
            ' made of exactly these four columns. When no row matches, Find returns Nothing and so
            ' does the cast.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_221Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_221Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend: code outside this assembly gets rows only through the table's NewRow, never by
        ''' calling this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' VB requires the base constructor call to be the first statement. The builder
            ' therefore reaches DataRowBase before the table field below is filled, and no
            ' property can be used until both steps have run.
            MyBase.New(rb)
            ' Caches the owning table once per row; every property below reaches its column
            ' through this field. Me.Table is set by the builder before this line runs. The cast
            ' succeeds only for rows built by a _740_221DataTable.
            Me.dt740_221 = CType(Me.Table, _740_221DataTable)
        End Sub

        ''' <summary>
        ''' Each row property reads and writes through the base helpers by column object, passing
        ''' the column name along with it. Every value is exposed as String whatever the column's
        ''' own type.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the row's default version before GetFieldString runs. On a
                ' Deleted row it throws DeletedRowInaccessibleException. Between BeginEdit and
                ' EndEdit it sees the proposed value, and on a detached row it sees the values set
                ' so far or the defaults.
                Return MyBase.GetFieldString(Me(dt740_221.FLAGColumn), dt740_221.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The argument Me(column) is evaluated by reading the current value, so a set on a
                ' Deleted row throws DeletedRowInaccessibleException before SetField is reached.
                MyBase.SetField(Me(dt740_221.FLAGColumn), value, dt740_221.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' The value of dt740_221 is fixed when the row is built. ImportRow into another
                ' table creates a new row with its own cached table, so this row always reads
                ' columns of the table that created it.
                Return MyBase.GetFieldString(Me(dt740_221.DatVarColumn), dt740_221.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The column name passed along is read from the column on every call, so it
                ' follows a rename of the column object without any change here.
                MyBase.SetField(Me(dt740_221.DatVarColumn), value, dt740_221.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                ' On a row from New_740_221Row that was never assigned, Me(column) yields the
                ' column's DefaultValue. That value is DBNull unless a default was set, and it is
                ' what GetFieldString receives.
                Return MyBase.GetFieldString(Me(dt740_221.OraVarColumn), dt740_221.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.OraVarColumn), value, dt740_221.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.FlagEditColumn), dt740_221.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.FlagEditColumn), value, dt740_221.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov, together with Sys_NumArc, are the values
        ''' FindByKey searches on. Changing one on a row already in the table changes the key that
        ''' finds it. If the new combination matches another row, ConstraintException is thrown.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' FindByKey searches current values. A key part edited but not yet accepted is
                ' found by its new value, not by its Original one.
                Return MyBase.GetFieldString(Me(dt740_221.ChiavePadreColumn), dt740_221.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.ChiavePadreColumn), value, dt740_221.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key value in FindByKey order; it must be set before the row is added, or the key
        ''' is built from whatever the column holds by default.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.ChiaveCustomColumn), dt740_221.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.ChiaveCustomColumn), value, dt740_221.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key value in FindByKey order; see ChiavePadre for what happens when it changes on
        ''' a row already in the table.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.ChiaveMovColumn), dt740_221.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.ChiaveMovColumn), value, dt740_221.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                ' This value is not among the FindByKey arguments, so a lookup by it uses Select
                ' on KeyRagSocColumn.ColumnName.
                Return MyBase.GetFieldString(Me(dt740_221.KeyRagSocColumn), dt740_221.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.KeyRagSocColumn), value, dt740_221.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                ' Select on KeyCodFisColumn.ColumnName returns every matching row, possibly more
                ' than one, in an array of _740_221Row as allowed by GetRowType.
                Return MyBase.GetFieldString(Me(dt740_221.KeyCodFisColumn), dt740_221.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.KeyCodFisColumn), value, dt740_221.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property KeyPrgCom() As String
            Get
                ' This is not part of the four-part key, so rows that differ only here still clash
                ' when added with the same FindByKey values.
                Return MyBase.GetFieldString(Me(dt740_221.KeyPrgComColumn), dt740_221.KeyPrgComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.KeyPrgComColumn), value, dt740_221.KeyPrgComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Exposed as String like the other properties, so any comparison or sort on it is textual,
        ''' e.g. "9" sorts after "10".
        ''' </summary>
        Public Property KeyAnno() As String
            Get
                ' A numeric use requires parsing the returned text. Integer.Parse throws
                ' FormatException on an empty or non-numeric value, so Integer.TryParse suits
                ' values that may be blank.
                Return MyBase.GetFieldString(Me(dt740_221.KeyAnnoColumn), dt740_221.KeyAnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_221.KeyAnnoColumn), value, dt740_221.KeyAnnoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_086
    Inherits DataSetBase


#Region "Class _740_086DataTable"
    Partial Public Class _740_086DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns the DataColumn held in its dc field. Changes made through
        ''' that reference, such as to Caption or DefaultValue, act on that column object and so on
        ''' every row that uses it.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' The getter does no lookup by name, which keeps it cheap. That matters because
                ' the row accessors call it twice on each read or write, once for the indexer and
                ' once for ColumnName.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The DatVar row accessor reads this column with GetFieldString. The row gets the value as
        ''' text and never as a date.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OraVar follows the same pattern as DatVar: a String row accessor over this column.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG each have their own column property. Code that indexes a row by column
        ''' must pass the matching object to reach the intended field.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three key columns that FindByKey searches on, followed
        ''' by ChiaveCustom and Sys_NumArc.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second of the three key values. FindByKey places it between
        ''' ChiavePadre and Sys_NumArc in the key array.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' CodComp is reached through this column for direct access. The CodComp row property reads
        ''' the same column through GetFieldString.
        ''' </summary>
        Public ReadOnly Property CodCompColumn() As System.Data.DataColumn
            Get
                Return dcCodComp
            End Get
        End Property

        ''' <summary>
        ''' Direct access through row(ScaricatoColumn) skips the typed String accessor, and returns
        ''' DBNull.Value when the field is null.
        ''' </summary>
        Public ReadOnly Property ScaricatoColumn() As System.Data.DataColumn
            Get
                Return dcScaricato
            End Get
        End Property

        ''' <summary>
        ''' CompPrec and A_Base are the columns whose row accessors include a read-only overload
        ''' taking bolNegative.
        ''' </summary>
        Public ReadOnly Property CompPrecColumn() As System.Data.DataColumn
            Get
                Return dcCompPrec
            End Get
        End Property

        ''' <summary>
        ''' Values written through the row's Calcolo property are limited to 0, 1 and 2. Writing to
        ''' the column directly bypasses that check.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                ' The 0, 1, 2 check lives only in the row setter and is not a column constraint.
                ' Rows loaded into the table, or written through this column, are accepted without
                ' it.
                Return dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' A_Base heads the A_ columns, and among them it is the one with typed Decimal row
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property A_BaseColumn() As System.Data.DataColumn
            Get
                Return dcA_Base
            End Get
        End Property

        ''' <summary>
        ''' The A_ column properties from here to A_TotaleColumn all have the same one-line shape.
        ''' Each returns its own dc field, so mixing up two names returns a valid but wrong column
        ''' and raises no error.
        ''' </summary>
        Public ReadOnly Property A_NumTotQuaCompColumn() As System.Data.DataColumn
            Get
                Return dcA_NumTotQuaComp
            End Get
        End Property

        Public ReadOnly Property A_TariffaColumn() As System.Data.DataColumn
            Get
                Return dcA_Tariffa
            End Get
        End Property

        Public ReadOnly Property A_CompensoColumn() As System.Data.DataColumn
            Get
                Return dcA_Compenso
            End Get
        End Property

        Public ReadOnly Property A_BarQuoImmCSColumn() As System.Data.DataColumn
            Get
                Return dcA_BarQuoImmCS
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoImmCSColumn() As System.Data.DataColumn
            Get
                Return dcA_ImpQuoImmCS
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoStudiColumn() As System.Data.DataColumn
            Get
                Return dcA_ImpQuoStudi
            End Get
        End Property

        ''' <summary>
        ''' A_Scelta2, A_Scelta5 and A_Scelta8 are three separate columns, each with its own field
        ''' and accessor.
        ''' </summary>
        Public ReadOnly Property A_Scelta2Column() As System.Data.DataColumn
            Get
                Return dcA_Scelta2
            End Get
        End Property

        Public ReadOnly Property A_Scelta5Column() As System.Data.DataColumn
            Get
                Return dcA_Scelta5
            End Get
        End Property

        Public ReadOnly Property A_Scelta8Column() As System.Data.DataColumn
            Get
                Return dcA_Scelta8
            End Get
        End Property

        ''' <summary>
        ''' Like every column accessor here, this property has no setter. The column reference
        ''' cannot be replaced from outside; only the column's own properties can be changed.
        ''' </summary>
        Public ReadOnly Property A_CompensoScelta258Column() As System.Data.DataColumn
            Get
                Return dcA_CompensoScelta258
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoInvioDicRedColumn() As System.Data.DataColumn
            Get
                Return dcA_ImpQuoInvioDicRed
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoLMColumn() As System.Data.DataColumn
            Get
                Return dcA_ImpQuoLM
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoRFColumn() As System.Data.DataColumn
            Get
                Return dcA_ImpQuoRF
            End Get
        End Property

        ''' <summary>
        ''' Columns ending in IAcc and IIAcc come in pairs, such as A_IrpefIAcc and A_IrpefIIAcc.
        ''' Each member of a pair has its own field, so code that handles both must name both
        ''' columns.
        ''' </summary>
        Public ReadOnly Property A_IrpefIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IrpefIAcc
            End Get
        End Property

        Public ReadOnly Property A_IrpefIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IrpefIIAcc
            End Get
        End Property

        Public ReadOnly Property A_CedSeccaIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_CedSeccaIAcc
            End Get
        End Property

        Public ReadOnly Property A_CedSeccaIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_CedSeccaIIAcc
            End Get
        End Property

        Public ReadOnly Property A_LMIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_LMIAcc
            End Get
        End Property

        Public ReadOnly Property A_LMIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_LMIIAcc
            End Get
        End Property

        Public ReadOnly Property A_EticaIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_EticaIAcc
            End Get
        End Property

        Public ReadOnly Property A_EticaIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_EticaIIAcc
            End Get
        End Property

        Public ReadOnly Property A_RMIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_RMIAcc
            End Get
        End Property

        Public ReadOnly Property A_RMIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_RMIIAcc
            End Get
        End Property

        ''' <summary>
        ''' A_RMXVII_IAcc has an underscore before IAcc, unlike A_RMIAcc. Each property name is
        ''' spelled out separately and must be written exactly as declared.
        ''' </summary>
        Public ReadOnly Property A_RMXVII_IAccColumn() As System.Data.DataColumn
            Get
                Return dcA_RMXVII_IAcc
            End Get
        End Property

        Public ReadOnly Property A_RMXVII_IIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_RMXVII_IIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVAFEIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IVAFEIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVAFEIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IVAFEIIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVIEIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IVIEIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVIEIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_IVIEIIAcc
            End Get
        End Property

        ''' <summary>
        ''' A_Totale is a stored column like the others. Nothing in these accessors adds the A_
        ''' columns into it, so its value is whatever was last written or loaded.
        ''' </summary>
        Public ReadOnly Property A_TotaleColumn() As System.Data.DataColumn
            Get
                ' The getter hands back the field as it stands. Computing or checking the total is
                ' outside this accessor.
                Return dcA_Totale
            End Get
        End Property

        ''' <summary>
        ''' The B_ columns start here: B_ReddEuro, B_Perc, B_Minimo, B_Massimo, B_CalTotale and
        ''' B_Totale, each with its own dc field.
        ''' </summary>
        Public ReadOnly Property B_ReddEuroColumn() As System.Data.DataColumn
            Get
                Return dcB_ReddEuro
            End Get
        End Property

        Public ReadOnly Property B_PercColumn() As System.Data.DataColumn
            Get
                Return dcB_Perc
            End Get
        End Property

        ''' <summary>
        ''' B_Minimo and B_Massimo are independent columns. No accessor here keeps one value below
        ''' or above the other.
        ''' </summary>
        Public ReadOnly Property B_MinimoColumn() As System.Data.DataColumn
            Get
                Return dcB_Minimo
            End Get
        End Property

        Public ReadOnly Property B_MassimoColumn() As System.Data.DataColumn
            Get
                Return dcB_Massimo
            End Get
        End Property

        ''' <summary>
        ''' B_CalTotale and B_Totale are two distinct columns, and reading one never yields the
        ''' other.
        ''' </summary>
        Public ReadOnly Property B_CalTotaleColumn() As System.Data.DataColumn
            Get
                Return dcB_CalTotale
            End Get
        End Property

        Public ReadOnly Property B_TotaleColumn() As System.Data.DataColumn
            Get
                Return dcB_Totale
            End Get
        End Property

        ''' <summary>
        ''' The C_ columns form sets that share a suffix: C_Num_X, C_ImpX and, further down, C_FraX.
        ''' The suffixes are Fam, Ter, Fab, RC, CR, RH, RL, RM, RP, RR_Art, RR_Prof and RW, twelve
        ''' in all.
        ''' </summary>
        Public ReadOnly Property C_Num_FamColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_Fam
            End Get
        End Property

        Public ReadOnly Property C_ImpFamColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpFam
            End Get
        End Property

        Public ReadOnly Property C_Num_TerColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_Ter
            End Get
        End Property

        Public ReadOnly Property C_ImpTerColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpTer
            End Get
        End Property

        Public ReadOnly Property C_Num_FabColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_Fab
            End Get
        End Property

        Public ReadOnly Property C_ImpFabColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpFab
            End Get
        End Property

        Public ReadOnly Property C_Num_RCColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RC
            End Get
        End Property

        Public ReadOnly Property C_ImpRCColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRC
            End Get
        End Property

        Public ReadOnly Property C_Num_CRColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_CR
            End Get
        End Property

        Public ReadOnly Property C_ImpCRColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpCR
            End Get
        End Property

        Public ReadOnly Property C_Num_RHColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RH
            End Get
        End Property

        Public ReadOnly Property C_ImpRHColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRH
            End Get
        End Property

        Public ReadOnly Property C_Num_RLColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RL
            End Get
        End Property

        Public ReadOnly Property C_ImpRLColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRL
            End Get
        End Property

        Public ReadOnly Property C_Num_RMColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RM
            End Get
        End Property

        Public ReadOnly Property C_ImpRMColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRM
            End Get
        End Property

        Public ReadOnly Property C_Num_RPColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RP
            End Get
        End Property

        Public ReadOnly Property C_ImpRPColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRP
            End Get
        End Property

        ''' <summary>
        ''' The suffixes RR_Art and RR_Prof contain an inner underscore. The Num form also keeps the
        ''' underscore after Num, as in C_Num_RR_Art beside C_ImpRR_Art.
        ''' </summary>
        Public ReadOnly Property C_Num_RR_ArtColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RR_Art
            End Get
        End Property

        Public ReadOnly Property C_ImpRR_ArtColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRR_Art
            End Get
        End Property

        Public ReadOnly Property C_Num_RR_ProfColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RR_Prof
            End Get
        End Property

        Public ReadOnly Property C_ImpRR_ProfColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRR_Prof
            End Get
        End Property

        Public ReadOnly Property C_Num_RWColumn() As System.Data.DataColumn
            Get
                Return dcC_Num_RW
            End Get
        End Property

        Public ReadOnly Property C_ImpRWColumn() As System.Data.DataColumn
            Get
                Return dcC_ImpRW
            End Get
        End Property

        ''' <summary>
        ''' The C_Fra columns begin here, in the same suffix order as the C_Num_ and C_Imp pairs
        ''' above. Each suffix therefore has three column properties in this list.
        ''' </summary>
        Public ReadOnly Property C_FraFamColumn() As System.Data.DataColumn
            Get
                Return dcC_FraFam
            End Get
        End Property

        Public ReadOnly Property C_FraTerColumn() As System.Data.DataColumn
            Get
                Return dcC_FraTer
            End Get
        End Property

        Public ReadOnly Property C_FraFabColumn() As System.Data.DataColumn
            Get
                Return dcC_FraFab
            End Get
        End Property

        Public ReadOnly Property C_FraRCColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRC
            End Get
        End Property

        Public ReadOnly Property C_FraCRColumn() As System.Data.DataColumn
            Get
                Return dcC_FraCR
            End Get
        End Property

        Public ReadOnly Property C_FraRHColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRH
            End Get
        End Property

        Public ReadOnly Property C_FraRLColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRL
            End Get
        End Property

        Public ReadOnly Property C_FraRMColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRM
            End Get
        End Property

        Public ReadOnly Property C_FraRPColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRP
            End Get
        End Property

        Public ReadOnly Property C_FraRR_ArtColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRR_Art
            End Get
        End Property

        Public ReadOnly Property C_FraRR_ProfColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRR_Prof
            End Get
        End Property

        Public ReadOnly Property C_FraRWColumn() As System.Data.DataColumn
            Get
                Return dcC_FraRW
            End Get
        End Property

        ''' <summary>
        ''' C_Totale closes the C_ group. Like A_Totale, it is only returned here and never
        ''' computed.
        ''' </summary>
        Public ReadOnly Property C_TotaleColumn() As System.Data.DataColumn
            Get
                Return dcC_Totale
            End Get
        End Property

        ''' <summary>
        ''' The D_ columns run from D_Fam to D_NR, and most have a D_NumMod column with the same
        ''' suffix further down. D_CP and D_NumModCP are declared separately near the end.
        ''' </summary>
        Public ReadOnly Property D_FamColumn() As System.Data.DataColumn
            Get
                Return dcD_Fam
            End Get
        End Property

        Public ReadOnly Property D_RAColumn() As System.Data.DataColumn
            Get
                Return dcD_RA
            End Get
        End Property

        Public ReadOnly Property D_RBColumn() As System.Data.DataColumn
            Get
                Return dcD_RB
            End Get
        End Property

        Public ReadOnly Property D_RCColumn() As System.Data.DataColumn
            Get
                Return dcD_RC
            End Get
        End Property

        Public ReadOnly Property D_RPColumn() As System.Data.DataColumn
            Get
                Return dcD_RP
            End Get
        End Property

        Public ReadOnly Property D_RVColumn() As System.Data.DataColumn
            Get
                Return dcD_RV
            End Get
        End Property

        Public ReadOnly Property D_CRColumn() As System.Data.DataColumn
            Get
                Return dcD_CR
            End Get
        End Property

        Public ReadOnly Property D_RXColumn() As System.Data.DataColumn
            Get
                Return dcD_RX
            End Get
        End Property

        Public ReadOnly Property D_RDColumn() As System.Data.DataColumn
            Get
                Return dcD_RD
            End Get
        End Property

        Public ReadOnly Property D_REColumn() As System.Data.DataColumn
            Get
                Return dcD_RE
            End Get
        End Property

        Public ReadOnly Property D_RFColumn() As System.Data.DataColumn
            Get
                Return dcD_RF
            End Get
        End Property

        Public ReadOnly Property D_RGColumn() As System.Data.DataColumn
            Get
                Return dcD_RG
            End Get
        End Property

        Public ReadOnly Property D_RHColumn() As System.Data.DataColumn
            Get
                Return dcD_RH
            End Get
        End Property

        Public ReadOnly Property D_CEColumn() As System.Data.DataColumn
            Get
                Return dcD_CE
            End Get
        End Property

        Public ReadOnly Property D_TRColumn() As System.Data.DataColumn
            Get
                Return dcD_TR
            End Get
        End Property

        Public ReadOnly Property D_RLColumn() As System.Data.DataColumn
            Get
                Return dcD_RL
            End Get
        End Property

        Public ReadOnly Property D_RMColumn() As System.Data.DataColumn
            Get
                Return dcD_RM
            End Get
        End Property

        Public ReadOnly Property D_RQColumn() As System.Data.DataColumn
            Get
                Return dcD_RQ
            End Get
        End Property

        Public ReadOnly Property D_RRColumn() As System.Data.DataColumn
            Get
                Return dcD_RR
            End Get
        End Property

        Public ReadOnly Property D_RSColumn() As System.Data.DataColumn
            Get
                Return dcD_RS
            End Get
        End Property

        Public ReadOnly Property D_RTColumn() As System.Data.DataColumn
            Get
                Return dcD_RT
            End Get
        End Property

        Public ReadOnly Property D_RUColumn() As System.Data.DataColumn
            Get
                Return dcD_RU
            End Get
        End Property

        Public ReadOnly Property D_RWColumn() As System.Data.DataColumn
            Get
                Return dcD_RW
            End Get
        End Property

        Public ReadOnly Property D_FCColumn() As System.Data.DataColumn
            Get
                Return dcD_FC
            End Get
        End Property

        Public ReadOnly Property D_ACColumn() As System.Data.DataColumn
            Get
                Return dcD_AC
            End Get
        End Property

        Public ReadOnly Property D_VOColumn() As System.Data.DataColumn
            Get
                Return dcD_VO
            End Get
        End Property

        Public ReadOnly Property D_DIColumn() As System.Data.DataColumn
            Get
                Return dcD_DI
            End Get
        End Property

        Public ReadOnly Property D_LCColumn() As System.Data.DataColumn
            Get
                Return dcD_LC
            End Get
        End Property

        Public ReadOnly Property D_LMColumn() As System.Data.DataColumn
            Get
                Return dcD_LM
            End Get
        End Property

        ''' <summary>
        ''' D_ImpIVSCollab and D_ImpRN carry Imp in their names. Their D_NumMod counterparts,
        ''' D_NumModIVSCollab and D_NumModRN, drop it.
        ''' </summary>
        Public ReadOnly Property D_ImpIVSCollabColumn() As System.Data.DataColumn
            Get
                Return dcD_ImpIVSCollab
            End Get
        End Property

        Public ReadOnly Property D_ImpRNColumn() As System.Data.DataColumn
            Get
                Return dcD_ImpRN
            End Get
        End Property

        Public ReadOnly Property D_StudiColumn() As System.Data.DataColumn
            Get
                Return dcD_Studi
            End Get
        End Property

        Public ReadOnly Property D_NRColumn() As System.Data.DataColumn
            Get
                Return dcD_NR
            End Get
        End Property

        ''' <summary>
        ''' The D_NumMod columns begin here, in the same suffix order as the D_ columns above, from
        ''' Fam through NR.
        ''' </summary>
        Public ReadOnly Property D_NumModFamColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModFam
            End Get
        End Property

        Public ReadOnly Property D_NumModRAColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRA
            End Get
        End Property

        Public ReadOnly Property D_NumModRBColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRB
            End Get
        End Property

        Public ReadOnly Property D_NumModRCColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRC
            End Get
        End Property

        Public ReadOnly Property D_NumModRPColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRP
            End Get
        End Property

        Public ReadOnly Property D_NumModRVColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRV
            End Get
        End Property

        Public ReadOnly Property D_NumModCRColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModCR
            End Get
        End Property

        Public ReadOnly Property D_NumModRXColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRX
            End Get
        End Property

        Public ReadOnly Property D_NumModRDColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRD
            End Get
        End Property

        Public ReadOnly Property D_NumModREColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRE
            End Get
        End Property

        Public ReadOnly Property D_NumModRFColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRF
            End Get
        End Property

        Public ReadOnly Property D_NumModRGColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRG
            End Get
        End Property

        Public ReadOnly Property D_NumModRHColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRH
            End Get
        End Property

        Public ReadOnly Property D_NumModCEColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModCE
            End Get
        End Property

        Public ReadOnly Property D_NumModTRColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModTR
            End Get
        End Property

        Public ReadOnly Property D_NumModRLColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRL
            End Get
        End Property

        Public ReadOnly Property D_NumModRMColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRM
            End Get
        End Property

        Public ReadOnly Property D_NumModRQColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRQ
            End Get
        End Property

        Public ReadOnly Property D_NumModRRColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRR
            End Get
        End Property

        Public ReadOnly Property D_NumModRSColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRS
            End Get
        End Property

        Public ReadOnly Property D_NumModRTColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRT
            End Get
        End Property

        Public ReadOnly Property D_NumModRUColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRU
            End Get
        End Property

        Public ReadOnly Property D_NumModRWColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRW
            End Get
        End Property

        Public ReadOnly Property D_NumModFCColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModFC
            End Get
        End Property

        Public ReadOnly Property D_NumModACColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModAC
            End Get
        End Property

        Public ReadOnly Property D_NumModVOColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModVO
            End Get
        End Property

        Public ReadOnly Property D_NumModDIColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModDI
            End Get
        End Property

        Public ReadOnly Property D_NumModLCColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModLC
            End Get
        End Property

        Public ReadOnly Property D_NumModLMColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModLM
            End Get
        End Property

        Public ReadOnly Property D_NumModIVSCollabColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModIVSCollab
            End Get
        End Property

        Public ReadOnly Property D_NumModRNColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModRN
            End Get
        End Property

        Public ReadOnly Property D_NumModStudiColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModStudi
            End Get
        End Property

        Public ReadOnly Property D_NumModNRColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModNR
            End Get
        End Property

        ''' <summary>
        ''' D_Totale ends the D_ group. Its getter returns the stored column and does not combine
        ''' the D_ values.
        ''' </summary>
        Public ReadOnly Property D_TotaleColumn() As System.Data.DataColumn
            Get
                Return dcD_Totale
            End Get
        End Property

        ''' <summary>
        ''' CalcTot and MaxComp sit between the D_ and Comp_ groups. Like every other getter here,
        ''' they only return a column and compute nothing.
        ''' </summary>
        Public ReadOnly Property CalcTotColumn() As System.Data.DataColumn
            Get
                Return dcCalcTot
            End Get
        End Property

        Public ReadOnly Property MaxCompColumn() As System.Data.DataColumn
            Get
                Return dcMaxComp
            End Get
        End Property

        ''' <summary>
        ''' Comp_A through Comp_D are four columns with one accessor each, and each accessor has its
        ''' own dc field.
        ''' </summary>
        Public ReadOnly Property Comp_AColumn() As System.Data.DataColumn
            Get
                Return dcComp_A
            End Get
        End Property

        Public ReadOnly Property Comp_BColumn() As System.Data.DataColumn
            Get
                Return dcComp_B
            End Get
        End Property

        Public ReadOnly Property Comp_CColumn() As System.Data.DataColumn
            Get
                Return dcComp_C
            End Get
        End Property

        Public ReadOnly Property Comp_DColumn() As System.Data.DataColumn
            Get
                Return dcComp_D
            End Get
        End Property

        ''' <summary>
        ''' CompensoColumn and A_CompensoColumn return different fields, although their names differ
        ''' only by the A_ prefix.
        ''' </summary>
        Public ReadOnly Property CompensoColumn() As System.Data.DataColumn
            Get
                Return dcCompenso
            End Get
        End Property

        ''' <summary>
        ''' Pagato is reached only through its column property in this list.
        ''' </summary>
        Public ReadOnly Property PagatoColumn() As System.Data.DataColumn
            Get
                Return dcPagato
            End Get
        End Property

        ''' <summary>
        ''' A_ICIAcc and A_ICIIAcc are declared after Pagato, away from the other A_ columns. Their
        ''' position has no effect on lookups, because each accessor goes straight to its own field.
        ''' </summary>
        Public ReadOnly Property A_ICIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_ICIAcc
            End Get
        End Property

        Public ReadOnly Property A_ICIIAccColumn() As System.Data.DataColumn
            Get
                Return dcA_ICIIAcc
            End Get
        End Property

        ''' <summary>
        ''' D_NumModCP and D_CP are declared apart from the other D_ pairs, with the NumMod column
        ''' first.
        ''' </summary>
        Public ReadOnly Property D_NumModCPColumn() As System.Data.DataColumn
            Get
                Return dcD_NumModCP
            End Get
        End Property

        Public ReadOnly Property D_CPColumn() As System.Data.DataColumn
            Get
                Return dcD_CP
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the last of the three key values passed to Rows.Find in FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                ' A row matches in FindByKey only when all three key values are equal. For
                ' example, ("A","B","1") does not find a row holding ("A","B","2"). String
                ' comparison follows the table's CaseSensitive setting.
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not part of the key FindByKey uses. Finding a row by it needs Select or
        ''' a loop over the rows.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic, like Sys_Identity, is outside the three-part key. Rows.Find cannot locate a
        ''' row by it.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Count together with the default Item property supports a loop For i = 0 To table.Count -
        ''' 1. For an empty table Count is 0, so the loop body never runs.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are marked Deleted but not yet accepted.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns the typed row at position i.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_086Row
            Get
                ' The index runs from 0 to Count - 1. An index out of that range throws. Deleted
                ' rows are still reachable here, but reading their current values throws.
                Return CType(MyBase.Rows(index), _740_086Row)
            End Get
        End Property


        ''' <summary>
        ''' The override keeps the DataTable return type of the base method. Callers that need the
        ''' typed members must cast the result back to _740_086DataTable.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            ' MyBase.Clone copies the schema only, not the rows. The cast holds because the clone
            ' keeps this table's runtime type.
            Dim cln As _740_086DataTable = CType(MyBase.Clone(), _740_086DataTable)
            ' The column properties of this class return the dc* fields. InitVars is called on the
            ' clone so that the clone's own setup runs before it is handed back. Otherwise its
            ' accessors would not be prepared for the clone's own columns.
            cln.InitVars()
            ' The clone has this table's columns, key and constraints but none of its rows, so its
            ' Count is 0. It is not attached to a DataSet, and rows must be copied into it, for
            ' example with ImportRow.
            Return cln

        End Function


        ''' <summary>
        ''' Because the row is built through NewRowFromBuilder, its constructor has already cached
        ''' the owning table. Its typed accessors therefore work before the row is passed to
        ''' Add_740_086Row.
        ''' </summary>
        Public Function New_740_086Row() As _740_086Row

            ' NewRow returns a detached row with column defaults. It is not part of the table
            ' until it is passed to Add_740_086Row.
            Return CType(MyBase.NewRow(), _740_086Row)

        End Function

        ' Rimuove una riga dalla tabella
        Public Sub Remove_740_086Row(ByVal row As _740_086Row)

            ' Rows.Remove drops the row from the collection at once instead of only marking it
            ' Deleted. A later update through a data adapter therefore has no deleted row to send.
            MyBase.Rows.Remove(row)

        End Sub

        ' Aggiunge una riga già creata
        Public Sub Add_740_086Row(ByVal row As _740_086Row)

            ' Adding fails if the row already belongs to a table. With constraints enforced, it
            ' also fails if another row has the same ChiavePadre, ChiaveCustom and Sys_NumArc.
            MyBase.Rows.Add(row)

        End Sub

        ' Enumeratore
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' The enumerator walks Rows directly. Adding or removing rows during the loop makes
            ' the next step throw InvalidOperationException.
            Return MyBase.Rows.GetEnumerator()

        End Function

        ' Crea una Row dal builder
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            ' This override makes NewRow and row loading build _740_086Row instances. The casts in
            ' New_740_086Row and Item depend on it.
            Return New _740_086Row(builder)

        End Function

        ' Restituisce il tipo di Table
        Protected Overrides Function GetRowType() As System.Type

            ' Must name the same type that NewRowFromBuilder creates, so the table and the builder
            ' agree on the row class.
            Return GetType(_740_086Row)

        End Function

        ' Typed FindBy per PK
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_086Row
            ' The key values must follow the order of the table's primary key columns:
            ' ChiavePadre, ChiaveCustom, Sys_NumArc. Rows.Find returns Nothing when no row
            ' matches. It throws MissingPrimaryKeyException if the table has no primary key set.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_086Row)
        End Function

    End Class
#End Region 'Class _740_086DataTable : DataTableBase

#Region "Class _740_086Row"
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_086Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend, so rows are created only through the table's row builder, never directly by
        ''' outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' MyBase.New must be the first statement in a Visual Basic constructor. It binds the
            ' row to the table carried by the builder, and the next line reads that table back
            ' through MyBase.Table.
            MyBase.New(rb)
            ' The owning table is cached once when the row is built, so each field accessor can
            ' reach its column without casting again. Rows come only from NewRowFromBuilder of
            ' this table, so MyBase.Table is always a _740_086DataTable here.
            Me.dt740_086 = CType(MyBase.Table, _740_086DataTable)
        End Sub

        ''' <summary>
        ''' The getter and the setter both read the column object and its ColumnName at the time of
        ''' each call. The helpers therefore get the column's current name, even if the column was
        ''' renamed after the row was built.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Each accessor passes the column name along with the value, so the shared helpers
                ' receive the name of the field they are reading.
                Return GetFieldString(Me(dt740_086.FLAGColumn), dt740_086.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setters for string fields take no validation step. Only Calcolo checks its value
                ' before SetField.
                SetField(Me(dt740_086.FLAGColumn), Value, dt740_086.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar is exposed as String through GetFieldString. The accessor does not convert the
        ''' value to a date, so any parsing or formatting is left to the code that reads or writes
        ''' it.
        ''' </summary>
        Public Property DatVar() As String
            Get
                ' The read goes through the cached dt740_086 table, so DatVarColumn is resolved on
                ' this row's own table, not on some other table of the same type.
                Return GetFieldString(Me(dt740_086.DatVarColumn), dt740_086.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the value as a String, so whatever text the caller passes is
                ' what reaches the column.
                SetField(Me(dt740_086.DatVarColumn), Value, dt740_086.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar has the same shape as DatVar: a String accessor over its own column, with no
        ''' conversion to a time value in either direction.
        ''' </summary>
        Public Property OraVar() As String
            Get
                ' The getter is the only way this row reads OraVar by type. Reading
                ' row(OraVarColumn) instead returns an Object, and that Object is DBNull.Value
                ' when the field is null.
                Return GetFieldString(Me(dt740_086.OraVarColumn), dt740_086.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes the value unchanged. There is no range or format rule here,
                ' unlike the Calcolo setter.
                SetField(Me(dt740_086.OraVarColumn), Value, dt740_086.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG are separate columns with separate fields. A value written to one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                ' The getter reads FlagEditColumn twice, once for the indexer and once for its
                ' name, and both reads go to the same dc field.
                Return GetFieldString(Me(dt740_086.FlagEditColumn), dt740_086.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The new value goes to SetField together with the column name, like every other
                ' setter in this row class.
                SetField(Me(dt740_086.FlagEditColumn), Value, dt740_086.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first key value used by FindByKey. Changing it on a row that is
        ''' already in the table changes the key under which Rows.Find locates that row, so later
        ''' lookups must use the new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' The getter returns the key value as a String. That is the same type FindByKey
                ' expects for its first argument, so a value read here can be passed straight back
                ' to FindByKey.
                Return GetFieldString(Me(dt740_086.ChiavePadreColumn), dt740_086.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' With constraints enforced, a write that makes ChiavePadre, ChiaveCustom and
                ' Sys_NumArc equal those of another row in the same table breaks the table's
                ' unique key.
                SetField(Me(dt740_086.ChiavePadreColumn), Value, dt740_086.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the middle key value. FindByKey puts it second in the key array, so
        ''' swapping it with ChiavePadre in a call looks for a different row, or for none.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                ' The value is read as a String, matching the type of FindByKey's second
                ' parameter.
                Return GetFieldString(Me(dt740_086.ChiaveCustomColumn), dt740_086.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Changing ChiaveCustom on a row that is already in the table changes its key,
                ' just as changing ChiavePadre does.
                SetField(Me(dt740_086.ChiaveCustomColumn), Value, dt740_086.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComp is a plain String column. It is not one of the three values used by FindByKey.
        ''' </summary>
        Public Property CodComp() As String
            Get
                ' Reading CodComp goes through the same GetFieldString helper as the other String
                ' fields, so all of them are read the same way.
                Return GetFieldString(Me(dt740_086.CodCompColumn), dt740_086.CodCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField with the column name, and no value check comes first.
                SetField(Me(dt740_086.CodCompColumn), Value, dt740_086.CodCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Scaricato is typed as String in this row class. A caller that treats it as a flag must
        ''' compare the text it holds.
        ''' </summary>
        Public Property Scaricato() As String
            Get
                ' The getter goes through GetFieldString like the other String fields.
                Return GetFieldString(Me(dt740_086.ScaricatoColumn), dt740_086.ScaricatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the string through to SetField as given, without changing it
                ' first.
                SetField(Me(dt740_086.ScaricatoColumn), Value, dt740_086.ScaricatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompPrec is the first Decimal field. It has two readers: this read-write property, and a
        ''' read-only overload below that takes a bolNegative flag.
        ''' </summary>
        Public Property CompPrec() As Decimal
            Get
                ' This call passes only the field and the column name. The overload below adds
                ' bolNegative as a third argument to the same helper.
                Return GetFieldDec(Me(dt740_086.CompPrecColumn), dt740_086.CompPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Decimal fields are written through SetField like the string fields. Only the
                ' read side has the bolNegative overload.
                SetField(Me(dt740_086.CompPrecColumn), Value, dt740_086.CompPrecColumn.ColumnName)
            End Set
        End Property

        ' Indexer con ritorno negativo (se richiesto)
        Public ReadOnly Property CompPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This read-only overload differs from CompPrec() only by the bolNegative
                ' argument. That argument is passed through to GetFieldDec unchanged.
                Return GetFieldDec(Me(dt740_086.CompPrecColumn), dt740_086.CompPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calcolo is a Short field. Tracing the setter: 2 gives "2", which is found in "0|1|2", so
        ''' it is stored. 3 gives "3", which is not found, so a message appears and the old value
        ''' stays.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                ' Calcolo is read as Short. The setter's check on 0, 1 and 2 runs only when the
                ' value is written, not when it is read.
                Return GetFieldShort(Me(dt740_086.CalcoloColumn), dt740_086.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring match on "0|1|2". Digits there are separated by bars,
                ' so only the single values 0, 1 and 2 can match. Negatives and multi-digit values
                ' such as 10 or 12 are refused.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    ' MsgBox is modal, so the setter blocks until the user closes the message.
                    ' Code that sets Calcolo without a user present will wait at this point.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_086", Value.ToString))
                    ' A rejected value is not stored and no exception is raised. The column keeps
                    ' its previous value. After the message box closes, a caller can only detect
                    ' the rejection by reading Calcolo back.
                    Exit Property
                End If
                ' This line runs only when the check above has passed, so the only values Calcolo
                ' writes through this property are 0, 1 and 2.
                SetField(Me(dt740_086.CalcoloColumn), Value, dt740_086.CalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A_Base is a Decimal field with the same two-reader layout as CompPrec: this read-write
        ''' property plus a read-only bolNegative overload.
        ''' </summary>
        Public Property A_Base() As Decimal
            Get
                ' The plain getter calls GetFieldDec without the flag, so this value and
                ' A_Base(bolNegative) can differ only in what the helper does with that flag.
                Return GetFieldDec(Me(dt740_086.A_BaseColumn), dt740_086.A_BaseColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter stores the Decimal through SetField. There is no bolNegative
                ' counterpart for writing.
                SetField(Me(dt740_086.A_BaseColumn), Value, dt740_086.A_BaseColumn.ColumnName)
            End Set
        End Property

        ' Indexer con ritorno negativo (se richiesto)
        Public ReadOnly Property A_Base(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same pattern as CompPrec(bolNegative). The flag goes to GetFieldDec, and the
                ' stored A_Base value is not changed by reading it.
                Return GetFieldDec(Me(dt740_086.A_BaseColumn), dt740_086.A_BaseColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
#End Region 'Class _740_086Row : DataRowBase

End Class

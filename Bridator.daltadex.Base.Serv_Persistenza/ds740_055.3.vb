' Gives typed access to one data table and its rows. The table exposes each of its columns through
' a read-only property, and the row class reads and writes fields through those same column
' objects. Rows are created only by the table, whose NewRowFromBuilder override makes each one a
' _740_055Row; that row keeps a reference to its owning table from construction. Callers make a
' row with New_740_055Row, fill it, and attach it with Add_740_055Row. FindByKey looks rows up by
' four string values through the table's primary key, and row fields go through GetFieldString and
' SetField from DataRowBase, along with the column name.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_055
    Inherits DataSetBase

Partial Public Class _740_055DataTable
Inherits DataTableBase
Implements IEnumerable

''' <summary>
''' Like every ...Column property down to Sys_NumDicColumn, this returns the column object held in
''' its field directly, with no search of Columns by name or index. The row properties pass these
''' objects to the row indexer. A field that still holds Nothing therefore makes every read and
''' write of that column throw on all rows.
''' </summary>
Public ReadOnly Property FLAGColumn() As DataColumn
Get
	Return dcFLAG
End Get
End Property

Public ReadOnly Property DatVarColumn() As DataColumn
Get
	Return dcDatVar
End Get
End Property

Public ReadOnly Property OraVarColumn() As DataColumn
Get
	Return dcOraVar
End Get
End Property

Public ReadOnly Property FlagEditColumn() As DataColumn
Get
	Return dcFlagEdit
End Get
End Property

''' <summary>
''' First of the four values FindByKey passes to Rows.Find, which takes them in the order
''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc.
''' </summary>
Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
Get
	Return dcChiavePadreDic
End Get
End Property

''' <summary>
''' Second value in FindByKey. Find matches values by position, so this column must also be second
''' in the table's primary key.
''' </summary>
Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
Get
	Return dcChiavePadreCustom
End Get
End Property

''' <summary>
''' Third value in FindByKey, matched by position like the other key parts.
''' </summary>
Public ReadOnly Property ChiaveCustomColumn() As DataColumn
Get
	Return dcChiaveCustom
End Get
End Property

Public ReadOnly Property Calc_NColumn() As DataColumn
Get
	Return dcCalc_N
End Get
End Property

Public ReadOnly Property ImprOrdRF_AccColumn() As DataColumn
Get
	Return dcImprOrdRF_Acc
End Get
End Property

Public ReadOnly Property ImprSemRG_AccColumn() As DataColumn
Get
	Return dcImprSemRG_Acc
End Get
End Property

Public ReadOnly Property ParteRH_AccColumn() As DataColumn
Get
	Return dcParteRH_Acc
End Get
End Property

Public ReadOnly Property AllevaRD_AccColumn() As DataColumn
Get
	Return dcAllevaRD_Acc
End Get
End Property

Public ReadOnly Property ImprSemRG_PerdColumn() As DataColumn
Get
	Return dcImprSemRG_Perd
End Get
End Property

Public ReadOnly Property ParteRH_PerdColumn() As DataColumn
Get
	Return dcParteRH_Perd
End Get
End Property

Public ReadOnly Property Tot_AccColumn() As DataColumn
Get
	Return dcTot_Acc
End Get
End Property

Public ReadOnly Property Tot_PerdColumn() As DataColumn
Get
	Return dcTot_Perd
End Get
End Property

Public ReadOnly Property Differenza_AccColumn() As DataColumn
Get
	Return dcDifferenza_Acc
End Get
End Property

Public ReadOnly Property F58_c3_AccColumn() As DataColumn
Get
	Return dcF58_c3_Acc
End Get
End Property

Public ReadOnly Property G26_c3_AccColumn() As DataColumn
Get
	Return dcG26_c3_Acc
End Get
End Property

Public ReadOnly Property H7_c1_AccColumn() As DataColumn
Get
	Return dcH7_c1_Acc
End Get
End Property

Public ReadOnly Property ReddMin_AccColumn() As DataColumn
Get
	Return dcReddMin_Acc
End Get
End Property

Public ReadOnly Property ReddCompl_AccColumn() As DataColumn
Get
	Return dcReddCompl_Acc
End Get
End Property

Public ReadOnly Property ReddEccMin_AccColumn() As DataColumn
Get
	Return dcReddEccMin_Acc
End Get
End Property

Public ReadOnly Property ResiduoPerd_AccColumn() As DataColumn
Get
	Return dcResiduoPerd_Acc
End Get
End Property

Public ReadOnly Property ParteReddZeroColumn() As DataColumn
Get
	Return dcParteReddZero
End Get
End Property

Public ReadOnly Property ReddDedAutoColumn() As DataColumn
Get
	Return dcReddDedAuto
End Get
End Property

Public ReadOnly Property N1Est_AccColumn() As DataColumn
Get
	Return dcN1Est_Acc
End Get
End Property

Public ReadOnly Property N1Perd_IresColumn() As DataColumn
Get
	Return dcN1Perd_Ires
End Get
End Property

Public ReadOnly Property N1RedMin_IresColumn() As DataColumn
Get
	Return dcN1RedMin_Ires
End Get
End Property

Public ReadOnly Property N1_AccColumn() As DataColumn
Get
	Return dcN1_Acc
End Get
End Property

Public ReadOnly Property N2DedAb_AccColumn() As DataColumn
Get
	Return dcN2DedAb_Acc
End Get
End Property

Public ReadOnly Property N3_AccColumn() As DataColumn
Get
	Return dcN3_Acc
End Get
End Property

Public ReadOnly Property N4_AccColumn() As DataColumn
Get
	Return dcN4_Acc
End Get
End Property

Public ReadOnly Property N5_L_Comp_AccColumn() As DataColumn
Get
	Return dcN5_L_Comp_Acc
End Get
End Property

Public ReadOnly Property N5_L_Ord_AccColumn() As DataColumn
Get
	Return dcN5_L_Ord_Acc
End Get
End Property

Public ReadOnly Property N5_AccColumn() As DataColumn
Get
	Return dcN5_Acc
End Get
End Property

Public ReadOnly Property Calc_Detr_IresColumn() As DataColumn
Get
	Return dcCalc_Detr_Ires
End Get
End Property

Public ReadOnly Property N6c1_IresColumn() As DataColumn
Get
	Return dcN6c1_Ires
End Get
End Property

Public ReadOnly Property N6c2_IresColumn() As DataColumn
Get
	Return dcN6c2_Ires
End Get
End Property

Public ReadOnly Property N6c4_IresColumn() As DataColumn
Get
	Return dcN6c4_Ires
End Get
End Property

Public ReadOnly Property N7c1_IresColumn() As DataColumn
Get
	Return dcN7c1_Ires
End Get
End Property

Public ReadOnly Property N7c2_IresColumn() As DataColumn
Get
	Return dcN7c2_Ires
End Get
End Property

Public ReadOnly Property N7c3_IresColumn() As DataColumn
Get
	Return dcN7c3_Ires
End Get
End Property

Public ReadOnly Property N7c4_IresColumn() As DataColumn
Get
	Return dcN7c4_Ires
End Get
End Property

Public ReadOnly Property N8_IresColumn() As DataColumn
Get
	Return dcN8_Ires
End Get
End Property

Public ReadOnly Property N12c1_IresColumn() As DataColumn
Get
	Return dcN12c1_Ires
End Get
End Property

Public ReadOnly Property N12c2_IresColumn() As DataColumn
Get
	Return dcN12c2_Ires
End Get
End Property

Public ReadOnly Property N12c3_IresColumn() As DataColumn
Get
	Return dcN12c3_Ires
End Get
End Property

Public ReadOnly Property N13c2_AccColumn() As DataColumn
Get
	Return dcN13c2_Acc
End Get
End Property

Public ReadOnly Property N13c3_AccColumn() As DataColumn
Get
	Return dcN13c3_Acc
End Get
End Property

Public ReadOnly Property N13c4_AccColumn() As DataColumn
Get
	Return dcN13c4_Acc
End Get
End Property

Public ReadOnly Property N13c5_AccColumn() As DataColumn
Get
	Return dcN13c5_Acc
End Get
End Property

Public ReadOnly Property N13c6_AccColumn() As DataColumn
Get
	Return dcN13c6_Acc
End Get
End Property

Public ReadOnly Property N13c7_AccColumn() As DataColumn
Get
	Return dcN13c7_Acc
End Get
End Property

Public ReadOnly Property N13c8_AccColumn() As DataColumn
Get
	Return dcN13c8_Acc
End Get
End Property

Public ReadOnly Property N14c1_AccColumn() As DataColumn
Get
	Return dcN14c1_Acc
End Get
End Property

Public ReadOnly Property N16c2_IresColumn() As DataColumn
Get
	Return dcN16c2_Ires
End Get
End Property

Public ReadOnly Property N17Arm_IresColumn() As DataColumn
Get
	Return dcN17Arm_Ires
End Get
End Property

Public ReadOnly Property N17_IresColumn() As DataColumn
Get
	Return dcN17_Ires
End Get
End Property

Public ReadOnly Property N22_AccColumn() As DataColumn
Get
	Return dcN22_Acc
End Get
End Property

Public ReadOnly Property N23_AccColumn() As DataColumn
Get
	Return dcN23_Acc
End Get
End Property

Public ReadOnly Property N24c1_AccColumn() As DataColumn
Get
	Return dcN24c1_Acc
End Get
End Property

Public ReadOnly Property N24c2_AccColumn() As DataColumn
Get
	Return dcN24c2_Acc
End Get
End Property

Public ReadOnly Property N24c3_AccColumn() As DataColumn
Get
	Return dcN24c3_Acc
End Get
End Property

Public ReadOnly Property N24c4_AccColumn() As DataColumn
Get
	Return dcN24c4_Acc
End Get
End Property

Public ReadOnly Property N24c5_AccColumn() As DataColumn
Get
	Return dcN24c5_Acc
End Get
End Property

Public ReadOnly Property N24c6_AccColumn() As DataColumn
Get
	Return dcN24c6_Acc
End Get
End Property

Public ReadOnly Property N24c7_AccColumn() As DataColumn
Get
	Return dcN24c7_Acc
End Get
End Property

Public ReadOnly Property N25_AccColumn() As DataColumn
Get
	Return dcN25_Acc
End Get
End Property

Public ReadOnly Property N26_AccColumn() As DataColumn
Get
	Return dcN26_Acc
End Get
End Property

Public ReadOnly Property N27_AccColumn() As DataColumn
Get
	Return dcN27_Acc
End Get
End Property

Public ReadOnly Property N28_AccColumn() As DataColumn
Get
	Return dcN28_Acc
End Get
End Property

Public ReadOnly Property N31_AccColumn() As DataColumn
Get
	Return dcN31_Acc
End Get
End Property

Public ReadOnly Property N29Altro_AccColumn() As DataColumn
Get
	Return dcN29Altro_Acc
End Get
End Property

Public ReadOnly Property N29DaCE_AccColumn() As DataColumn
Get
	Return dcN29DaCE_Acc
End Get
End Property

Public ReadOnly Property N29Fig_AccColumn() As DataColumn
Get
	Return dcN29Fig_Acc
End Get
End Property

Public ReadOnly Property N29_Flag_AccColumn() As DataColumn
Get
	Return dcN29_Flag_Acc
End Get
End Property

Public ReadOnly Property N29_AccColumn() As DataColumn
Get
	Return dcN29_Acc
End Get
End Property

Public ReadOnly Property N32CR_AccColumn() As DataColumn
Get
	Return dcN32CR_Acc
End Get
End Property

Public ReadOnly Property N32CFC_RF_AccColumn() As DataColumn
Get
	Return dcN32CFC_RF_Acc
End Get
End Property

Public ReadOnly Property N32CFC_RG_AccColumn() As DataColumn
Get
	Return dcN32CFC_RG_Acc
End Get
End Property

Public ReadOnly Property N32AltCre_AccColumn() As DataColumn
Get
	Return dcN32AltCre_Acc
End Get
End Property

Public ReadOnly Property N32_Flag_AccColumn() As DataColumn
Get
	Return dcN32_Flag_Acc
End Get
End Property

Public ReadOnly Property N32FondiOrd_AccColumn() As DataColumn
Get
	Return dcN32FondiOrd_Acc
End Get
End Property

Public ReadOnly Property N32_AccColumn() As DataColumn
Get
	Return dcN32_Acc
End Get
End Property

Public ReadOnly Property N32C4_AccColumn() As DataColumn
Get
	Return dcN32C4_Acc
End Get
End Property

Public ReadOnly Property N32C5_AccColumn() As DataColumn
Get
	Return dcN32C5_Acc
End Get
End Property

Public ReadOnly Property N32C6_AccColumn() As DataColumn
Get
	Return dcN32C6_Acc
End Get
End Property

Public ReadOnly Property N32C7_AccColumn() As DataColumn
Get
	Return dcN32C7_Acc
End Get
End Property

Public ReadOnly Property N32C8_AccColumn() As DataColumn
Get
	Return dcN32C8_Acc
End Get
End Property

Public ReadOnly Property N32C10_AccColumn() As DataColumn
Get
	Return dcN32C10_Acc
End Get
End Property

Public ReadOnly Property N32C11_AccColumn() As DataColumn
Get
	Return dcN32C11_Acc
End Get
End Property

Public ReadOnly Property N32C12_AccColumn() As DataColumn
Get
	Return dcN32C12_Acc
End Get
End Property

Public ReadOnly Property N32C13_AccColumn() As DataColumn
Get
	Return dcN32C13_Acc
End Get
End Property

Public ReadOnly Property N32C14_AccColumn() As DataColumn
Get
	Return dcN32C14_Acc
End Get
End Property

Public ReadOnly Property N32C15_AccColumn() As DataColumn
Get
	Return dcN32C15_Acc
End Get
End Property

Public ReadOnly Property N32C16_AccColumn() As DataColumn
Get
	Return dcN32C16_Acc
End Get
End Property

Public ReadOnly Property N32C17_AccColumn() As DataColumn
Get
	Return dcN32C17_Acc
End Get
End Property

Public ReadOnly Property N32C18_AccColumn() As DataColumn
Get
	Return dcN32C18_Acc
End Get
End Property

Public ReadOnly Property N32C19_AccColumn() As DataColumn
Get
	Return dcN32C19_Acc
End Get
End Property

Public ReadOnly Property N33DiCuiNoUti_AccColumn() As DataColumn
Get
	Return dcN33DiCuiNoUti_Acc
End Get
End Property

Public ReadOnly Property N33Sos_AccColumn() As DataColumn
Get
	Return dcN33Sos_Acc
End Get
End Property

Public ReadOnly Property N33Rit_AccColumn() As DataColumn
Get
	Return dcN33Rit_Acc
End Get
End Property

Public ReadOnly Property N33_AccColumn() As DataColumn
Get
	Return dcN33_Acc
End Get
End Property

Public ReadOnly Property N34_AccColumn() As DataColumn
Get
	Return dcN34_Acc
End Get
End Property

Public ReadOnly Property N47c1_AccColumn() As DataColumn
Get
	Return dcN47c1_Acc
End Get
End Property

Public ReadOnly Property N47c2_AccColumn() As DataColumn
Get
	Return dcN47c2_Acc
End Get
End Property

Public ReadOnly Property N47c3_AccColumn() As DataColumn
Get
	Return dcN47c3_Acc
End Get
End Property

Public ReadOnly Property N47c6_Acc_FlagColumn() As DataColumn
Get
	Return dcN47c6_Acc_Flag
End Get
End Property

Public ReadOnly Property N47c6_AccColumn() As DataColumn
Get
	Return dcN47c6_Acc
End Get
End Property

Public ReadOnly Property N47c11_AccColumn() As DataColumn
Get
	Return dcN47c11_Acc
End Get
End Property

Public ReadOnly Property N47c12_AccColumn() As DataColumn
Get
	Return dcN47c12_Acc
End Get
End Property

Public ReadOnly Property N47c13_AccColumn() As DataColumn
Get
	Return dcN47c13_Acc
End Get
End Property

Public ReadOnly Property N47c14_AccColumn() As DataColumn
Get
	Return dcN47c14_Acc
End Get
End Property

Public ReadOnly Property N47c15_AccColumn() As DataColumn
Get
	Return dcN47c15_Acc
End Get
End Property

Public ReadOnly Property N47c21_AccColumn() As DataColumn
Get
	Return dcN47c21_Acc
End Get
End Property

Public ReadOnly Property N47c26_AccColumn() As DataColumn
Get
	Return dcN47c26_Acc
End Get
End Property

Public ReadOnly Property N47c27_AccColumn() As DataColumn
Get
	Return dcN47c27_Acc
End Get
End Property

Public ReadOnly Property N47c28_AccColumn() As DataColumn
Get
	Return dcN47c28_Acc
End Get
End Property

Public ReadOnly Property N47c31_AccColumn() As DataColumn
Get
	Return dcN47c31_Acc
End Get
End Property

Public ReadOnly Property N47c32_AccColumn() As DataColumn
Get
	Return dcN47c32_Acc
End Get
End Property

Public ReadOnly Property N47c33_AccColumn() As DataColumn
Get
	Return dcN47c33_Acc
End Get
End Property

Public ReadOnly Property N47c36_AccColumn() As DataColumn
Get
	Return dcN47c36_Acc
End Get
End Property

Public ReadOnly Property N47c37_AccColumn() As DataColumn
Get
	Return dcN47c37_Acc
End Get
End Property

Public ReadOnly Property N47c38_AccColumn() As DataColumn
Get
	Return dcN47c38_Acc
End Get
End Property

Public ReadOnly Property N47c39_AccColumn() As DataColumn
Get
	Return dcN47c39_Acc
End Get
End Property

Public ReadOnly Property N47c40_AccColumn() As DataColumn
Get
	Return dcN47c40_Acc
End Get
End Property

Public ReadOnly Property N47c42_AccColumn() As DataColumn
Get
	Return dcN47c42_Acc
End Get
End Property

Public ReadOnly Property LM40_c1_AccColumn() As DataColumn
Get
	Return dcLM40_c1_Acc
End Get
End Property

Public ReadOnly Property LM40_c2_AccColumn() As DataColumn
Get
	Return dcLM40_c2_Acc
End Get
End Property

Public ReadOnly Property LM40_c3_AccColumn() As DataColumn
Get
	Return dcLM40_c3_Acc
End Get
End Property

Public ReadOnly Property LM40_c4_AccColumn() As DataColumn
Get
	Return dcLM40_c4_Acc
End Get
End Property

Public ReadOnly Property LM40_c5_AccColumn() As DataColumn
Get
	Return dcLM40_c5_Acc
End Get
End Property

Public ReadOnly Property LM40_c6_AccColumn() As DataColumn
Get
	Return dcLM40_c6_Acc
End Get
End Property

Public ReadOnly Property LM40_c7_AccColumn() As DataColumn
Get
	Return dcLM40_c7_Acc
End Get
End Property

Public ReadOnly Property LM40_c8_AccColumn() As DataColumn
Get
	Return dcLM40_c8_Acc
End Get
End Property

Public ReadOnly Property LM40_c9_AccColumn() As DataColumn
Get
	Return dcLM40_c9_Acc
End Get
End Property

Public ReadOnly Property LM40_c10_AccColumn() As DataColumn
Get
	Return dcLM40_c10_Acc
End Get
End Property

Public ReadOnly Property LM40_c11_AccColumn() As DataColumn
Get
	Return dcLM40_c11_Acc
End Get
End Property

Public ReadOnly Property LM40_c12_AccColumn() As DataColumn
Get
	Return dcLM40_c12_Acc
End Get
End Property

Public ReadOnly Property LM40_c13_AccColumn() As DataColumn
Get
	Return dcLM40_c13_Acc
End Get
End Property

Public ReadOnly Property LM40_c14_AccColumn() As DataColumn
Get
	Return dcLM40_c14_Acc
End Get
End Property

Public ReadOnly Property LM40_c16_AccColumn() As DataColumn
Get
	Return dcLM40_c16_Acc
End Get
End Property

Public ReadOnly Property LM40_c17_AccColumn() As DataColumn
Get
	Return dcLM40_c17_Acc
End Get
End Property

Public ReadOnly Property LM40_c40_AccColumn() As DataColumn
Get
	Return dcLM40_c40_Acc
End Get
End Property

Public ReadOnly Property S37_c10_AccColumn() As DataColumn
Get
	Return dcS37_c10_Acc
End Get
End Property

Public ReadOnly Property H_S37_AccColumn() As DataColumn
Get
	Return dcH_S37_Acc
End Get
End Property

Public ReadOnly Property RedEsIA_AccColumn() As DataColumn
Get
	Return dcRedEsIA_Acc
End Get
End Property

Public ReadOnly Property PerEsIA_AccColumn() As DataColumn
Get
	Return dcPerEsIA_Acc
End Get
End Property

Public ReadOnly Property ProventiM35_AccColumn() As DataColumn
Get
	Return dcProventiM35_Acc
End Get
End Property

Public ReadOnly Property SpeseM35_AccColumn() As DataColumn
Get
	Return dcSpeseM35_Acc
End Get
End Property

''' <summary>
''' N15 is declared after the LM40 and S37 blocks. The order of these property declarations is only
''' source order and has no effect on column positions, which follow the order in which the columns
''' were added to the table.
''' </summary>
Public ReadOnly Property N15_AccColumn() As DataColumn
Get
	Return dcN15_Acc
End Get
End Property

Public ReadOnly Property N21RP80_AccColumn() As DataColumn
Get
	Return dcN21RP80_Acc
End Get
End Property

Public ReadOnly Property N21Detrazione_AccColumn() As DataColumn
Get
	Return dcN21Detrazione_Acc
End Get
End Property

''' <summary>
''' N13Ripc2 to N13Ripc8 use the same suffix numbers, c2 through c8, as the N13c2 to N13c8 accessors
''' declared earlier. Each one is still a separate column with its own field.
''' </summary>
Public ReadOnly Property N13Ripc2_AccColumn() As DataColumn
Get
	Return dcN13Ripc2_Acc
End Get
End Property

Public ReadOnly Property N13Ripc3_AccColumn() As DataColumn
Get
	Return dcN13Ripc3_Acc
End Get
End Property

Public ReadOnly Property N13Ripc4_AccColumn() As DataColumn
Get
	Return dcN13Ripc4_Acc
End Get
End Property

Public ReadOnly Property N13Ripc5_AccColumn() As DataColumn
Get
	Return dcN13Ripc5_Acc
End Get
End Property

Public ReadOnly Property N13Ripc6_AccColumn() As DataColumn
Get
	Return dcN13Ripc6_Acc
End Get
End Property

Public ReadOnly Property N13Ripc7_AccColumn() As DataColumn
Get
	Return dcN13Ripc7_Acc
End Get
End Property

Public ReadOnly Property N13Ripc8_AccColumn() As DataColumn
Get
	Return dcN13Ripc8_Acc
End Get
End Property

Public ReadOnly Property ProventiRH_AccColumn() As DataColumn
Get
	Return dcProventiRH_Acc
End Get
End Property

Public ReadOnly Property ProventiTot_AccColumn() As DataColumn
Get
	Return dcProventiTot_Acc
End Get
End Property

Public ReadOnly Property N20c1_AccColumn() As DataColumn
Get
	Return dcN20c1_Acc
End Get
End Property

Public ReadOnly Property N20c2_AccColumn() As DataColumn
Get
	Return dcN20c2_Acc
End Get
End Property

Public ReadOnly Property N30c1_AccColumn() As DataColumn
Get
	Return dcN30c1_Acc
End Get
End Property

Public ReadOnly Property N30c2_AccColumn() As DataColumn
Get
	Return dcN30c2_Acc
End Get
End Property

Public ReadOnly Property N30c3_AccColumn() As DataColumn
Get
	Return dcN30c3_Acc
End Get
End Property

Public ReadOnly Property HImpQuoRedTer_AccColumn() As DataColumn
Get
	Return dcHImpQuoRedTer_Acc
End Get
End Property

Public ReadOnly Property N18c1_AccColumn() As DataColumn
Get
	Return dcN18c1_Acc
End Get
End Property

Public ReadOnly Property N18c2_AccColumn() As DataColumn
Get
	Return dcN18c2_Acc
End Get
End Property

Public ReadOnly Property N19c1_AccColumn() As DataColumn
Get
	Return dcN19c1_Acc
End Get
End Property

Public ReadOnly Property N19c2_AccColumn() As DataColumn
Get
	Return dcN19c2_Acc
End Get
End Property

Public ReadOnly Property N30c5_AccColumn() As DataColumn
Get
	Return dcN30c5_Acc
End Get
End Property

Public ReadOnly Property N30c6_AccColumn() As DataColumn
Get
	Return dcN30c6_Acc
End Get
End Property

Public ReadOnly Property N30c7_AccColumn() As DataColumn
Get
	Return dcN30c7_Acc
End Get
End Property

Public ReadOnly Property N30CredUt_AccColumn() As DataColumn
Get
	Return dcN30CredUt_Acc
End Get
End Property

Public ReadOnly Property N13_AccColumn() As DataColumn
Get
	Return dcN13_Acc
End Get
End Property

''' <summary>
''' N47c43 to N47c47 continue the N47 run that stops at N47c42 further up. Keeping related
''' properties together in the source would not change any column index.
''' </summary>
Public ReadOnly Property N47c43_AccColumn() As DataColumn
Get
	Return dcN47c43_Acc
End Get
End Property

Public ReadOnly Property N47c44_AccColumn() As DataColumn
Get
	Return dcN47c44_Acc
End Get
End Property

Public ReadOnly Property N47c45_AccColumn() As DataColumn
Get
	Return dcN47c45_Acc
End Get
End Property

Public ReadOnly Property N47c46_AccColumn() As DataColumn
Get
	Return dcN47c46_Acc
End Get
End Property

Public ReadOnly Property N47c47_AccColumn() As DataColumn
Get
	Return dcN47c47_Acc
End Get
End Property

Public ReadOnly Property N32FondiOrd_Acc_FlagColumn() As DataColumn
Get
	Return dcN32FondiOrd_Acc_Flag
End Get
End Property

Public ReadOnly Property N1Agev_IresColumn() As DataColumn
Get
	Return dcN1Agev_Ires
End Get
End Property

Public ReadOnly Property N5_RS37_IresColumn() As DataColumn
Get
	Return dcN5_RS37_Ires
End Get
End Property

Public ReadOnly Property N45_CSColumn() As DataColumn
Get
	Return dcN45_CS
End Get
End Property

Public ReadOnly Property N46_CSColumn() As DataColumn
Get
	Return dcN46_CS
End Get
End Property

Public ReadOnly Property ReddImpAddColumn() As DataColumn
Get
	Return dcReddImpAdd
End Get
End Property

Public ReadOnly Property AddRegDovColumn() As DataColumn
Get
	Return dcAddRegDov
End Get
End Property

Public ReadOnly Property AddRegDebCreColumn() As DataColumn
Get
	Return dcAddRegDebCre
End Get
End Property

Public ReadOnly Property AddComDovColumn() As DataColumn
Get
	Return dcAddComDov
End Get
End Property

Public ReadOnly Property AddComDebCreColumn() As DataColumn
Get
	Return dcAddComDebCre
End Get
End Property

Public ReadOnly Property ReddFabbr_CSColumn() As DataColumn
Get
	Return dcReddFabbr_CS
End Get
End Property

Public ReadOnly Property TotCanoneStabColumn() As DataColumn
Get
	Return dcTotCanoneStab
End Get
End Property

Public ReadOnly Property TotImponCedSeccaColumn() As DataColumn
Get
	Return dcTotImponCedSecca
End Get
End Property

Public ReadOnly Property ReddCompDedInvRS37Column() As DataColumn
Get
	Return dcReddCompDedInvRS37
End Get
End Property

''' <summary>
''' LM40_c15 sits apart from the LM40_c1 to LM40_c17 run above. Code that finds columns through
''' these properties is unaffected by where the accessor is written. Code that uses numeric column
''' indexes depends only on the order the table's columns were added.
''' </summary>
Public ReadOnly Property LM40_c15_AccColumn() As DataColumn
Get
	Return dcLM40_c15_Acc
End Get
End Property

''' <summary>
''' N47c48 to N47c56 extend the N47 columns again; each accessor returns its own distinct field.
''' </summary>
Public ReadOnly Property N47c48_AccColumn() As DataColumn
Get
	Return dcN47c48_Acc
End Get
End Property

Public ReadOnly Property N47c51_AccColumn() As DataColumn
Get
	Return dcN47c51_Acc
End Get
End Property

Public ReadOnly Property N47c52_AccColumn() As DataColumn
Get
	Return dcN47c52_Acc
End Get
End Property

Public ReadOnly Property N47c53_AccColumn() As DataColumn
Get
	Return dcN47c53_Acc
End Get
End Property

Public ReadOnly Property N47c54_AccColumn() As DataColumn
Get
	Return dcN47c54_Acc
End Get
End Property

Public ReadOnly Property N47c55_AccColumn() As DataColumn
Get
	Return dcN47c55_Acc
End Get
End Property

Public ReadOnly Property N47c56_AccColumn() As DataColumn
Get
	Return dcN47c56_Acc
End Get
End Property

Public ReadOnly Property N21_RP80A_AccColumn() As DataColumn
Get
	Return dcN21_RP80A_Acc
End Get
End Property

Public ReadOnly Property N21Detrazione2_AccColumn() As DataColumn
Get
	Return dcN21Detrazione2_Acc
End Get
End Property

''' <summary>
''' Fourth and last value FindByKey passes to Rows.Find, even though this accessor is declared after
''' all the data columns.
''' </summary>
Public ReadOnly Property Sys_NumArcColumn() As DataColumn
Get
	Return dcSys_NumArc
End Get
End Property

Public ReadOnly Property Sys_IdentityColumn() As DataColumn
Get
	Return dcSys_Identity
End Get
End Property

Public ReadOnly Property Sys_NumDicColumn() As DataColumn
Get
	Return dcSys_NumDic
End Get
End Property

''' <summary>
''' Reads Rows.Count on every call. It counts each row the collection still holds, including rows
''' marked Deleted that have not yet been accepted; an empty table gives 0.
''' </summary>
Public ReadOnly Property Count() As Integer
Get
	Return Me.Rows.Count
End Get
End Property

''' <summary>
''' Default property, so table(i) yields a typed row. Rows(index) throws IndexOutOfRangeException
''' outside 0 to Count - 1; with 3 rows, table(2) is the last row and table(3) throws. The cast
''' succeeds because NewRowFromBuilder makes every row this table creates a _740_055Row.
''' </summary>
Default Public ReadOnly Property Item(ByVal index As Integer) As _740_055Row
Get
	Return CType(Me.Rows(index), _740_055Row)
End Get
End Property

Public Overloads Overrides Function Clone() As DataTable
' MyBase.Clone creates a new instance of this same runtime type and copies the schema but no rows,
' which is why the cast to _740_055DataTable holds.
Dim cln As _740_055DataTable = CType(MyBase.Clone, _740_055DataTable)
' InitVars runs on the copy, not on Me, so whatever per-instance setup it performs belongs to the
' clone before the clone is returned.
cln.InitVars()
Return cln
End Function

Public Function New_740_055Row() As _740_055Row
' NewRow builds the row through NewRowFromBuilder, so the cast cannot fail. The row is detached,
' holds the columns' default values, and shows up in neither Rows nor Count until Add_740_055Row
' is called.
Return CType(Me.NewRow, _740_055Row)
End Function

Public Sub Remove_740_055Row(ByVal row As _740_055Row)
' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so no
' pending deletion is left for a later update. A row that is not in this table makes the call
' throw.
Me.Rows.Remove(row)
End Sub

Public Sub Add_740_055Row(ByVal row As _740_055Row)
' Rows.Add appends the row in the Added state and checks the table's constraints. It throws if the
' row already belongs to a table, including this one, or if its values break a unique or primary
' key constraint.
Me.Rows.Add(row)
End Sub

Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
' Returns the Rows enumerator, so For Each over the table yields each row typed as Object, in
' collection order. Adding or removing rows inside that loop makes the enumerator throw.
Return Me.Rows.GetEnumerator
End Function

Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
' DataTable calls this whenever it creates a row object, including through NewRow. Returning
' _740_055Row here is what lets Item, New_740_055Row and FindByKey cast without checking.
Return New _740_055Row(builder)
End Function

Protected Overrides Function GetRowType() As System.Type
' Reports the row type to the base class, which uses it when it builds arrays of rows, so those
' arrays hold _740_055Row elements.
Return GetType(_740_055Row)
End Function

Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_055Row
' Rows.Find matches the four values by position against the primary key columns, so this order
' must follow the key's own order. It throws MissingPrimaryKeyException when no key is set and
' ArgumentException when the key has other than four columns. When no row matches it returns
' Nothing, which the cast passes through unchanged.
Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_055Row)
End Function
End Class

<DebuggerStepThrough()>
Partial Public Class _740_055Row
Inherits DataRowBase

''' <summary>
''' Friend limits construction to this assembly; the table's NewRowFromBuilder is the path that
''' supplies the builder. MyBase.New attaches the row to its table, so Me.Table is already available
''' on the next line.
''' </summary>
Friend Sub New(ByVal rb As DataRowBuilder)
MyBase.New(rb)
' Casting once here saves each property a cast on every access. This cast throws if the builder
' belongs to a table that is not a _740_055DataTable.
dt740_055 = CType(Me.Table, _740_055DataTable)
End Sub

''' <summary>
''' Like every property in this class, the getter passes GetFieldString the raw value from the row
''' indexer plus the column name. The setter passes SetField the current value, the new value and
''' the name.
''' </summary>
Public Property FLAG As String
Get
	' Me(column) reads the default version of the value. On a row in the Deleted state it throws
	' DeletedRowInaccessibleException before GetFieldString is reached.
	Return Me.GetFieldString(Me(dt740_055.FLAGColumn), dt740_055.FLAGColumn.ColumnName)
End Get
Set
	' The current value is read first to pass it to SetField, so assigning to a Deleted row fails
	' on that read as well.
	Me.SetField(Me(dt740_055.FLAGColumn), Value, dt740_055.FLAGColumn.ColumnName)
End Set
End Property

Public Property DatVar As String
Get
	Return Me.GetFieldString(Me(dt740_055.DatVarColumn), dt740_055.DatVarColumn.ColumnName)
End Get
Set
	Me.SetField(Me(dt740_055.DatVarColumn), Value, dt740_055.DatVarColumn.ColumnName)
End Set
End Property

Public Property OraVar As String
Get
	Return Me.GetFieldString(Me(dt740_055.OraVarColumn), dt740_055.OraVarColumn.ColumnName)
End Get
Set
	Me.SetField(Me(dt740_055.OraVarColumn), Value, dt740_055.OraVarColumn.ColumnName)
End Set
End Property

Public Property FlagEdit As String
Get
	Return Me.GetFieldString(Me(dt740_055.FlagEditColumn), dt740_055.FlagEditColumn.ColumnName)
End Get
Set
	Me.SetField(Me(dt740_055.FlagEditColumn), Value, dt740_055.FlagEditColumn.ColumnName)
End Set
End Property

''' <summary>
''' Its column is the first of the four parts FindByKey looks up, so this value takes part in
''' locating the row by key.
''' </summary>
Public Property ChiavePadreDic As String
Get
	Return Me.GetFieldString(Me(dt740_055.ChiavePadreDicColumn), dt740_055.ChiavePadreDicColumn.ColumnName)
End Get
Set
	Me.SetField(Me(dt740_055.ChiavePadreDicColumn), Value, dt740_055.ChiavePadreDicColumn.ColumnName)
End Set
End Property

End Class

End Class

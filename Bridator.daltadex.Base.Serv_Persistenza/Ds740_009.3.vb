Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds740_009
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    
    Partial Public Class _740_009DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every accessor in this table returns its dc field directly, with no lookup by name and
        ''' no copy, so all callers share one DataColumn instance. Setting a property on that
        ''' instance, such as DefaultValue or Expression, changes the column for the whole table.
        ''' The accessors are read-only, so making one point at a different column means reassigning
        ''' its field. Until a field is assigned, its accessor returns Nothing, and DataRow's
        ''' indexer throws ArgumentNullException when given a Nothing column. Reading
        ''' row(table.FLAGColumn) keeps working after a ColumnName change, while row("FLAG") would
        ''' not.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The backing field is the accessor name without its Column suffix, with a dc
                ' prefix: dcFLAG here. Each accessor in this table follows that rule, so the field
                ' behind any Column property can be found from its name.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarColumn and OraVarColumn return two separate fields. A cell read through one says
        ''' nothing about the other.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' OraVarColumn returns dcOraVar, the field declared for the column next to DatVar.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FlagEditColumn is a different column from FLAGColumn. The two names differ in more than
        ''' case, so lookups by name cannot confuse them.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn are separate accessors with separate fields,
        ''' declared one after the other.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' ChiaveCustomColumn returns dcChiaveCustom as stored. If that field is Nothing, the
        ''' accessor returns Nothing without raising an error itself.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Calc_P is the only accessor near the top of the table whose name contains an underscore.
        ''' </summary>
        Public ReadOnly Property Calc_PColumn() As DataColumn
            Get
                Return Me.dcCalc_P
            End Get
        End Property
        
        ''' <summary>
        ''' ForzaQuadroColumn returns dcForzaQuadro, the last of the columns before Provenienza.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        ''' <summary>
        ''' This is the table-level Provenienza column. P34Provenienza, declared much later, is a
        ''' different field, dcP34Provenienza.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        ''' <summary>
        ''' The P1 columns here are P1DiCui1 and P1Cal. P1_19 is declared further down, between the
        ''' P15 and P21 columns, so a search by the P1 prefix has to look in both places.
        ''' </summary>
        Public ReadOnly Property P1DiCui1Column() As DataColumn
            Get
                ' P1DiCui1Column returns dcP1DiCui1, the first P1 field in declaration order.
                Return Me.dcP1DiCui1
            End Get
        End Property
        
        ''' <summary>
        ''' P1CalColumn is the second P1 accessor here. The third, P1_19, is declared among the P15
        ''' columns.
        ''' </summary>
        Public ReadOnly Property P1CalColumn() As DataColumn
            Get
                Return Me.dcP1Cal
            End Get
        End Property
        
        ''' <summary>
        ''' P2 and P3 use different member names. P2 has Dic and Spe. P3 has Dis and an unsuffixed
        ''' column.
        ''' </summary>
        Public ReadOnly Property P2DicColumn() As DataColumn
            Get
                ' P2DicColumn returns dcP2Dic. Its companion in the P2 group is P2SpeColumn.
                Return Me.dcP2Dic
            End Get
        End Property
        
        Public ReadOnly Property P2SpeColumn() As DataColumn
            Get
                ' P2Spe closes the P2 group. The P2 group has only these two accessors.
                Return Me.dcP2Spe
            End Get
        End Property
        
        Public ReadOnly Property P3DisColumn() As DataColumn
            Get
                ' P3DisColumn returns dcP3Dis. Its companion, P3Column, has no suffix.
                Return Me.dcP3Dis
            End Get
        End Property
        
        Public ReadOnly Property P3Column() As DataColumn
            Get
                ' P3Column has no suffix after its number, like P22, P24 and P25 later in the
                ' table.
                Return Me.dcP3
            End Get
        End Property
        
        ''' <summary>
        ''' The P4 columns come in four parallel sets: no suffix, then _2, _3 and _4. Each set has
        ''' Rata, Rim, Dic, Ali, DiffFlag, Diff and Spe, in that order. A member added to one set
        ''' has no counterpart in the others unless it is added to each.
        ''' </summary>
        Public ReadOnly Property P4RataColumn() As DataColumn
            Get
                ' This is the first member of the unsuffixed P4 set. Its counterparts are
                ' P4Rata_2, P4Rata_3 and P4Rata_4.
                Return Me.dcP4Rata
            End Get
        End Property
        
        Public ReadOnly Property P4RimColumn() As DataColumn
            Get
                ' P4Rim is the second member of each P4 set, for example P4Rim_3 in set 3.
                Return Me.dcP4Rim
            End Get
        End Property
        
        Public ReadOnly Property P4DicColumn() As DataColumn
            Get
                ' P4Dic sits third in the unsuffixed set, before P4Ali.
                Return Me.dcP4Dic
            End Get
        End Property
        
        Public ReadOnly Property P4AliColumn() As DataColumn
            Get
                ' P4Ali is followed by the DiffFlag and Diff pair, which sit next to each other in
                ' every P4 set.
                Return Me.dcP4Ali
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlagColumn() As DataColumn
            Get
                ' P4DiffFlag and P4Diff are separate columns with separate fields. Reading one
                ' does not read the other.
                Return Me.dcP4DiffFlag
            End Get
        End Property
        
        Public ReadOnly Property P4DiffColumn() As DataColumn
            Get
                ' P4Diff directly follows P4DiffFlag, the same order kept in the _2, _3 and _4
                ' sets.
                Return Me.dcP4Diff
            End Get
        End Property
        
        Public ReadOnly Property P4SpeColumn() As DataColumn
            Get
                ' P4Spe ends the unsuffixed set. The next accessor starts set _2.
                Return Me.dcP4Spe
            End Get
        End Property
        
        ''' <summary>
        ''' P4Rata_2 begins the second P4 set and returns dcP4Rata_2.
        ''' </summary>
        Public ReadOnly Property P4Rata_2Column() As DataColumn
            Get
                Return Me.dcP4Rata_2
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_2Column() As DataColumn
            Get
                ' P4Rim_2Column returns dcP4Rim_2, so its field name carries the _2 suffix too.
                Return Me.dcP4Rim_2
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_2Column() As DataColumn
            Get
                ' P4Dic_2Column returns dcP4Dic_2, the third member of set 2.
                Return Me.dcP4Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_2Column() As DataColumn
            Get
                ' P4Ali_2Column returns dcP4Ali_2, before the DiffFlag and Diff pair of set 2.
                Return Me.dcP4Ali_2
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_2Column() As DataColumn
            Get
                ' P4DiffFlag_2 pairs with P4Diff_2 as P4DiffFlag pairs with P4Diff.
                Return Me.dcP4DiffFlag_2
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_2Column() As DataColumn
            Get
                ' P4Diff_2Column returns dcP4Diff_2.
                Return Me.dcP4Diff_2
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_2Column() As DataColumn
            Get
                ' P4Spe_2 is the last member of set 2.
                Return Me.dcP4Spe_2
            End Get
        End Property
        
        Public ReadOnly Property P4Rata_3Column() As DataColumn
            Get
                ' P4Rata_3 begins the third P4 set, in the same member order as the first two.
                Return Me.dcP4Rata_3
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_3Column() As DataColumn
            Get
                ' P4Rim_3Column returns dcP4Rim_3.
                Return Me.dcP4Rim_3
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_3Column() As DataColumn
            Get
                ' P4Dic_3Column returns dcP4Dic_3.
                Return Me.dcP4Dic_3
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_3Column() As DataColumn
            Get
                ' P4Ali_3Column returns dcP4Ali_3.
                Return Me.dcP4Ali_3
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_3Column() As DataColumn
            Get
                ' P4DiffFlag_3 is followed by P4Diff_3, as in the other P4 sets.
                Return Me.dcP4DiffFlag_3
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_3Column() As DataColumn
            Get
                ' P4Diff_3Column returns dcP4Diff_3.
                Return Me.dcP4Diff_3
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_3Column() As DataColumn
            Get
                ' P4Spe_3 ends the third set.
                Return Me.dcP4Spe_3
            End Get
        End Property
        
        Public ReadOnly Property P4Rata_4Column() As DataColumn
            Get
                ' P4Rata_4 starts the fourth and last P4 set, the one NumIns_P4 follows.
                Return Me.dcP4Rata_4
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_4Column() As DataColumn
            Get
                ' P4Rim_4Column returns dcP4Rim_4.
                Return Me.dcP4Rim_4
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_4Column() As DataColumn
            Get
                ' P4Dic_4Column returns dcP4Dic_4.
                Return Me.dcP4Dic_4
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_4Column() As DataColumn
            Get
                ' P4Ali_4Column returns dcP4Ali_4.
                Return Me.dcP4Ali_4
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_4Column() As DataColumn
            Get
                ' P4DiffFlag_4 pairs with P4Diff_4, the last DiffFlag and Diff pair in the table.
                Return Me.dcP4DiffFlag_4
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_4Column() As DataColumn
            Get
                ' P4Diff_4Column returns dcP4Diff_4.
                Return Me.dcP4Diff_4
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_4Column() As DataColumn
            Get
                ' P4Spe_4 is the last P4 member before NumIns_P4.
                Return Me.dcP4Spe_4
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P4 follows the fourth P4 set. The P7, P22, P26 and P56 counts are also placed
        ''' after their columns.
        ''' </summary>
        Public ReadOnly Property NumIns_P4Column() As DataColumn
            Get
                ' NumIns_P4Column returns dcNumIns_P4. It is a single column for all four P4 sets.
                Return Me.dcNumIns_P4
            End Get
        End Property
        
        ''' <summary>
        ''' P5 has only Rata, Dic and Spe. It has none of the Rim, Ali or Diff members used by P4.
        ''' </summary>
        Public ReadOnly Property P5RataColumn() As DataColumn
            Get
                ' P5RataColumn returns dcP5Rata, the first of the three P5 accessors.
                Return Me.dcP5Rata
            End Get
        End Property
        
        Public ReadOnly Property P5DicColumn() As DataColumn
            Get
                ' P5Dic sits between P5Rata and P5Spe, the same relative order those members keep
                ' in P4.
                Return Me.dcP5Dic
            End Get
        End Property
        
        Public ReadOnly Property P5SpeColumn() As DataColumn
            Get
                ' P5Spe closes the P5 group. No NumIns column follows it.
                Return Me.dcP5Spe
            End Get
        End Property
        
        ''' <summary>
        ''' The P6 columns come in three sets (no suffix, _2, _3), each with only Rata and Dic.
        ''' NumIns_RP6 is declared between the first and second set. Its name has an R that the
        ''' other NumIns names do not.
        ''' </summary>
        Public ReadOnly Property P6RataColumn() As DataColumn
            Get
                ' P6Rata begins the unsuffixed P6 set. Its counterparts are P6Rata_2 and P6Rata_3.
                Return Me.dcP6Rata
            End Get
        End Property
        
        Public ReadOnly Property P6DicColumn() As DataColumn
            Get
                ' P6Dic completes the first P6 set, just before NumIns_RP6.
                Return Me.dcP6Dic
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP6Column() As DataColumn
            Get
                ' NumIns_RP6Column returns dcNumIns_RP6. A search for NumIns_P6 will not find it,
                ' because of the extra R.
                Return Me.dcNumIns_RP6
            End Get
        End Property
        
        Public ReadOnly Property P6Rata_2Column() As DataColumn
            Get
                ' P6Rata_2 starts the second P6 set, after NumIns_RP6.
                Return Me.dcP6Rata_2
            End Get
        End Property
        
        Public ReadOnly Property P6Dic_2Column() As DataColumn
            Get
                ' P6Dic_2Column returns dcP6Dic_2.
                Return Me.dcP6Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P6Rata_3Column() As DataColumn
            Get
                ' P6Rata_3 starts the third and last P6 set.
                Return Me.dcP6Rata_3
            End Get
        End Property
        
        Public ReadOnly Property P6Dic_3Column() As DataColumn
            Get
                ' P6Dic_3 is the last P6 accessor. The P7 run starts after it.
                Return Me.dcP6Dic_3
            End Get
        End Property
        
        ''' <summary>
        ''' P7 and P7B are parallel runs. Both have CalcTotInt, MutuoCont, CostoAcqImmo,
        ''' InteressiPagati, CapitaleMutuo, CapRimb, CapNewMutuo, Int, OnAcc, Ali, ImpCalc and
        ''' NoAbPrinc. Only the P7 run has Dic, Spe, Dic2 and Spe2.
        ''' </summary>
        Public ReadOnly Property P7CalcTotIntColumn() As DataColumn
            Get
                ' P7CalcTotInt heads the P7 run. Its counterpart in the parallel run is
                ' P7BCalcTotInt.
                Return Me.dcP7CalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P7MutuoContColumn() As DataColumn
            Get
                ' P7MutuoCont pairs with P7BMutuoCont in the P7B run.
                Return Me.dcP7MutuoCont
            End Get
        End Property
        
        Public ReadOnly Property P7CostoAcqImmoColumn() As DataColumn
            Get
                ' P7CostoAcqImmo pairs with P7BCostoAcqImmo.
                Return Me.dcP7CostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P7InteressiPagatiColumn() As DataColumn
            Get
                ' P7InteressiPagati pairs with P7BInteressiPagati.
                Return Me.dcP7InteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P7CapitaleMutuoColumn() As DataColumn
            Get
                ' P7CapitaleMutuo pairs with P7BCapitaleMutuo.
                Return Me.dcP7CapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7CapRimbColumn() As DataColumn
            Get
                ' P7CapRimb pairs with P7BCapRimb.
                Return Me.dcP7CapRimb
            End Get
        End Property
        
        Public ReadOnly Property P7CapNewMutuoColumn() As DataColumn
            Get
                ' P7CapNewMutuo pairs with P7BCapNewMutuo.
                Return Me.dcP7CapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7IntColumn() As DataColumn
            Get
                ' P7Int pairs with P7BInt. In P32, Int pairs with IntSon instead.
                Return Me.dcP7Int
            End Get
        End Property
        
        Public ReadOnly Property P7OnAccColumn() As DataColumn
            Get
                ' P7OnAcc pairs with P7BOnAcc.
                Return Me.dcP7OnAcc
            End Get
        End Property
        
        Public ReadOnly Property P7AliColumn() As DataColumn
            Get
                ' P7Ali pairs with P7BAli. The Dic, Spe, Dic2 and Spe2 columns declared after it
                ' exist only in the P7 run.
                Return Me.dcP7Ali
            End Get
        End Property
        
        Public ReadOnly Property P7DicColumn() As DataColumn
            Get
                ' P7Dic is the first of the four columns that only the P7 run has.
                Return Me.dcP7Dic
            End Get
        End Property
        
        Public ReadOnly Property P7SpeColumn() As DataColumn
            Get
                ' P7Spe follows P7Dic, and P7Dic2 and P7Spe2 repeat the same pattern after it.
                Return Me.dcP7Spe
            End Get
        End Property
        
        Public ReadOnly Property P7Dic2Column() As DataColumn
            Get
                ' P7Dic2 carries a plain 2 suffix with no underscore, unlike the _2 sets of P4 and
                ' P6.
                Return Me.dcP7Dic2
            End Get
        End Property
        
        Public ReadOnly Property P7Spe2Column() As DataColumn
            Get
                ' P7Spe2 is the last of the P7-only columns before P7ImpCalc.
                Return Me.dcP7Spe2
            End Get
        End Property
        
        Public ReadOnly Property P7ImpCalcColumn() As DataColumn
            Get
                ' P7ImpCalc pairs with P7BImpCalc.
                Return Me.dcP7ImpCalc
            End Get
        End Property
        
        ''' <summary>
        ''' P7Detr_r1 pairs with P7Detr_r2. That second column is declared inside the P7B run but
        ''' carries no B in its name.
        ''' </summary>
        Public ReadOnly Property P7Detr_r1Column() As DataColumn
            Get
                ' P7Detr_r1Column returns dcP7Detr_r1. Its partner dcP7Detr_r2 is reached through
                ' P7Detr_r2Column.
                Return Me.dcP7Detr_r1
            End Get
        End Property
        
        Public ReadOnly Property P7NoAbPrincColumn() As DataColumn
            Get
                ' P7NoAbPrinc closes the P7 run and pairs with P7BNoAbPrinc.
                Return Me.dcP7NoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property P7BCalcTotIntColumn() As DataColumn
            Get
                ' P7BCalcTotInt starts the P7B run, which keeps the P7 member order but has no Dic
                ' or Spe columns.
                Return Me.dcP7BCalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P7BMutuoContColumn() As DataColumn
            Get
                ' P7BMutuoContColumn returns dcP7BMutuoCont.
                Return Me.dcP7BMutuoCont
            End Get
        End Property
        
        Public ReadOnly Property P7BCostoAcqImmoColumn() As DataColumn
            Get
                ' P7BCostoAcqImmoColumn returns dcP7BCostoAcqImmo.
                Return Me.dcP7BCostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P7BInteressiPagatiColumn() As DataColumn
            Get
                ' P7BInteressiPagatiColumn returns dcP7BInteressiPagati.
                Return Me.dcP7BInteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P7BCapitaleMutuoColumn() As DataColumn
            Get
                ' P7BCapitaleMutuoColumn returns dcP7BCapitaleMutuo.
                Return Me.dcP7BCapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7BCapRimbColumn() As DataColumn
            Get
                ' P7BCapRimbColumn returns dcP7BCapRimb.
                Return Me.dcP7BCapRimb
            End Get
        End Property
        
        Public ReadOnly Property P7BCapNewMutuoColumn() As DataColumn
            Get
                ' P7BCapNewMutuoColumn returns dcP7BCapNewMutuo.
                Return Me.dcP7BCapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7BIntColumn() As DataColumn
            Get
                ' P7BIntColumn returns dcP7BInt.
                Return Me.dcP7BInt
            End Get
        End Property
        
        Public ReadOnly Property P7BOnAccColumn() As DataColumn
            Get
                ' P7BOnAccColumn returns dcP7BOnAcc.
                Return Me.dcP7BOnAcc
            End Get
        End Property
        
        Public ReadOnly Property P7BAliColumn() As DataColumn
            Get
                ' P7BAli is followed directly by P7BImpCalc. The P7 run has its Dic and Spe
                ' columns between these two.
                Return Me.dcP7BAli
            End Get
        End Property
        
        Public ReadOnly Property P7BImpCalcColumn() As DataColumn
            Get
                ' P7BImpCalc comes just before P7Detr_r2, which sits inside this run.
                Return Me.dcP7BImpCalc
            End Get
        End Property
        
        ''' <summary>
        ''' This column sits among the P7B columns yet is named P7Detr_r2, not with a P7B prefix. A
        ''' search for P7B names will not find it, and it sorts with the P7 names.
        ''' </summary>
        Public ReadOnly Property P7Detr_r2Column() As DataColumn
            Get
                ' The returned field is dcP7Detr_r2, with no B in its name, like the accessor.
                Return Me.dcP7Detr_r2
            End Get
        End Property
        
        Public ReadOnly Property P7BNoAbPrincColumn() As DataColumn
            Get
                ' P7BNoAbPrinc ends the P7B run. NumIns_P7 follows it.
                Return Me.dcP7BNoAbPrinc
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P7 follows both the P7 and P7B runs. One count is exposed for the two runs
        ''' together.
        ''' </summary>
        Public ReadOnly Property NumIns_P7Column() As DataColumn
            Get
                ' NumIns_P7Column returns dcNumIns_P7, the single field after both runs.
                Return Me.dcNumIns_P7
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_Oneri and the TotAltriOneri columns have no P-number prefix, unlike the columns
        ''' around them.
        ''' </summary>
        Public ReadOnly Property NumIns_OneriColumn() As DataColumn
            Get
                ' NumIns_OneriColumn returns dcNumIns_Oneri. It sits between NumIns_P7 and the
                ' TotAltriOneri columns.
                Return Me.dcNumIns_Oneri
            End Get
        End Property
        
        ''' <summary>
        ''' TotAltriOneri19 and TotAltriOneri26 each have a RAP companion. The three
        ''' TotAltriOneri30_ columns have none.
        ''' </summary>
        Public ReadOnly Property TotAltriOneri19Column() As DataColumn
            Get
                ' TotAltriOneri19 is followed directly by its RAP companion.
                Return Me.dcTotAltriOneri19
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri19RAPColumn() As DataColumn
            Get
                ' TotAltriOneri19RAPColumn returns dcTotAltriOneri19RAP, a field separate from
                ' dcTotAltriOneri19.
                Return Me.dcTotAltriOneri19RAP
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri26Column() As DataColumn
            Get
                ' TotAltriOneri26 is followed directly by its RAP companion, in the same order as
                ' 19.
                Return Me.dcTotAltriOneri26
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri26RAPColumn() As DataColumn
            Get
                ' TotAltriOneri26RAPColumn returns dcTotAltriOneri26RAP.
                Return Me.dcTotAltriOneri26RAP
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_71Column() As DataColumn
            Get
                ' The 30_ columns differ only in their last number: 71, 76 and 90, declared in
                ' ascending order.
                Return Me.dcTotAltriOneri30_71
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_76Column() As DataColumn
            Get
                ' TotAltriOneri30_76Column returns dcTotAltriOneri30_76.
                Return Me.dcTotAltriOneri30_76
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_90Column() As DataColumn
            Get
                ' TotAltriOneri30_90 is the last TotAltriOneri accessor before the P14 group.
                Return Me.dcTotAltriOneri30_90
            End Get
        End Property
        
        ''' <summary>
        ''' Within P14, both Importo and Prezzo have a Man companion and a Succ companion.
        ''' NumIns_P14 is declared between the plain pair and the Succ pair rather than at the end
        ''' of the group.
        ''' </summary>
        Public ReadOnly Property P14DataLeasingColumn() As DataColumn
            Get
                ' P14DataLeasing opens the P14 group, ahead of P14Anni.
                Return Me.dcP14DataLeasing
            End Get
        End Property
        
        Public ReadOnly Property P14AnniColumn() As DataColumn
            Get
                ' P14AnniColumn returns dcP14Anni.
                Return Me.dcP14Anni
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoManColumn() As DataColumn
            Get
                ' P14ImportoMan is declared before the plain P14Importo. The Prezzo pair below
                ' uses the same Man-first order.
                Return Me.dcP14ImportoMan
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoColumn() As DataColumn
            Get
                ' P14ImportoColumn returns dcP14Importo. Its Succ companion is declared after
                ' NumIns_P14.
                Return Me.dcP14Importo
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoManColumn() As DataColumn
            Get
                ' P14PrezzoMan comes before P14Prezzo, as P14ImportoMan comes before P14Importo.
                Return Me.dcP14PrezzoMan
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoColumn() As DataColumn
            Get
                ' P14PrezzoColumn returns dcP14Prezzo.
                Return Me.dcP14Prezzo
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P14Column() As DataColumn
            Get
                ' NumIns_P14Column returns dcNumIns_P14, declared between the plain columns and
                ' the Succ columns.
                Return Me.dcNumIns_P14
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoSuccColumn() As DataColumn
            Get
                ' P14ImportoSucc is the Succ companion of P14Importo.
                Return Me.dcP14ImportoSucc
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoSuccColumn() As DataColumn
            Get
                ' P14PrezzoSucc is the Succ companion of P14Prezzo and the last P14 accessor.
                Return Me.dcP14PrezzoSucc
            End Get
        End Property
        
        ''' <summary>
        ''' The P15 numbered columns run from c2 to c8. There is no P15c1 accessor, so a loop over
        ''' the suffixes must start at 2.
        ''' </summary>
        Public ReadOnly Property P15CalcColumn() As DataColumn
            Get
                ' P15Calc and P15TotSpeSan come before the numbered P15 columns.
                Return Me.dcP15Calc
            End Get
        End Property
        
        Public ReadOnly Property P15TotSpeSanColumn() As DataColumn
            Get
                ' P15TotSpeSanColumn returns dcP15TotSpeSan.
                Return Me.dcP15TotSpeSan
            End Get
        End Property
        
        Public ReadOnly Property P15c2Column() As DataColumn
            Get
                ' P15c2 is the lowest-numbered P15 column.
                Return Me.dcP15c2
            End Get
        End Property
        
        Public ReadOnly Property P15c3Column() As DataColumn
            Get
                ' P15c3Column returns dcP15c3.
                Return Me.dcP15c3
            End Get
        End Property
        
        Public ReadOnly Property P15c4Column() As DataColumn
            Get
                ' P15c4Column returns dcP15c4.
                Return Me.dcP15c4
            End Get
        End Property
        
        Public ReadOnly Property P15c5Column() As DataColumn
            Get
                ' P15c5Column returns dcP15c5.
                Return Me.dcP15c5
            End Get
        End Property
        
        Public ReadOnly Property P15c6Column() As DataColumn
            Get
                ' P15c6Column returns dcP15c6.
                Return Me.dcP15c6
            End Get
        End Property
        
        Public ReadOnly Property P15c7Column() As DataColumn
            Get
                ' P15c7Column returns dcP15c7.
                Return Me.dcP15c7
            End Get
        End Property
        
        Public ReadOnly Property P15c8Column() As DataColumn
            Get
                ' P15c8 is the highest-numbered P15 column and is followed by P1_19.
                Return Me.dcP15c8
            End Get
        End Property
        
        Public ReadOnly Property P1_19Column() As DataColumn
            Get
                ' P1_19Column returns dcP1_19. Its underscore sets it apart from P1DiCui1 and
                ' P1Cal.
                Return Me.dcP1_19
            End Get
        End Property
        
        ''' <summary>
        ''' P21 has Tot, Alt, RO and TotCont. It has no NumIns column here.
        ''' </summary>
        Public ReadOnly Property P21TotColumn() As DataColumn
            Get
                ' P21Tot heads the P21 group. P21TotCont is a separate column declared last in the
                ' group.
                Return Me.dcP21Tot
            End Get
        End Property
        
        Public ReadOnly Property P21AltColumn() As DataColumn
            Get
                ' P21AltColumn returns dcP21Alt.
                Return Me.dcP21Alt
            End Get
        End Property
        
        Public ReadOnly Property P21ROColumn() As DataColumn
            Get
                ' P21ROColumn returns dcP21RO.
                Return Me.dcP21RO
            End Get
        End Property
        
        Public ReadOnly Property P21TotContColumn() As DataColumn
            Get
                ' P21TotCont closes the P21 group. The P22 sets start after it.
                Return Me.dcP21TotCont
            End Get
        End Property
        
        ''' <summary>
        ''' P22, P22B and P22C are three parallel sets. Each has a CodFis column, an unsuffixed
        ''' column and a _3 column. NumIns_P22 follows the third set.
        ''' </summary>
        Public ReadOnly Property P22CodFisColumn() As DataColumn
            Get
                ' P22CodFis starts the first P22 set. Its counterparts are P22BCodFis and
                ' P22CCodFis.
                Return Me.dcP22CodFis
            End Get
        End Property
        
        Public ReadOnly Property P22Column() As DataColumn
            Get
                ' P22Column returns dcP22, the unsuffixed member of the first set.
                Return Me.dcP22
            End Get
        End Property
        
        Public ReadOnly Property P22_3Column() As DataColumn
            Get
                ' P22_3Column returns dcP22_3. The B and C sets have P22B_3 and P22C_3.
                Return Me.dcP22_3
            End Get
        End Property
        
        Public ReadOnly Property P22BCodFisColumn() As DataColumn
            Get
                ' P22BCodFis starts the second set.
                Return Me.dcP22BCodFis
            End Get
        End Property
        
        Public ReadOnly Property P22BColumn() As DataColumn
            Get
                ' P22BColumn returns dcP22B.
                Return Me.dcP22B
            End Get
        End Property
        
        Public ReadOnly Property P22B_3Column() As DataColumn
            Get
                ' P22B_3Column returns dcP22B_3.
                Return Me.dcP22B_3
            End Get
        End Property
        
        Public ReadOnly Property P22CCodFisColumn() As DataColumn
            Get
                ' P22CCodFis starts the third set.
                Return Me.dcP22CCodFis
            End Get
        End Property
        
        Public ReadOnly Property P22CColumn() As DataColumn
            Get
                ' P22CColumn returns dcP22C.
                Return Me.dcP22C
            End Get
        End Property
        
        Public ReadOnly Property P22C_3Column() As DataColumn
            Get
                ' P22C_3 is the last member of the third set, just before NumIns_P22.
                Return Me.dcP22C_3
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P22Column() As DataColumn
            Get
                ' NumIns_P22Column returns dcNumIns_P22. It is a single column for the three P22
                ' sets.
                Return Me.dcNumIns_P22
            End Get
        End Property
        
        ''' <summary>
        ''' P23 has CalcLav, TotContrVers, CalcContrLav, ContrLav, RipY, Dic and Spe. The Calc
        ''' columns sit next to the values they are named after.
        ''' </summary>
        Public ReadOnly Property P23CalcLavColumn() As DataColumn
            Get
                ' P23CalcLav comes just before P23TotContrVers.
                Return Me.dcP23CalcLav
            End Get
        End Property
        
        Public ReadOnly Property P23TotContrVersColumn() As DataColumn
            Get
                ' P23TotContrVersColumn returns dcP23TotContrVers.
                Return Me.dcP23TotContrVers
            End Get
        End Property
        
        Public ReadOnly Property P23CalcContrLavColumn() As DataColumn
            Get
                ' P23CalcContrLav comes directly before P23ContrLav.
                Return Me.dcP23CalcContrLav
            End Get
        End Property
        
        Public ReadOnly Property P23ContrLavColumn() As DataColumn
            Get
                ' P23ContrLavColumn returns dcP23ContrLav.
                Return Me.dcP23ContrLav
            End Get
        End Property
        
        Public ReadOnly Property P23RipYColumn() As DataColumn
            Get
                ' P23RipYColumn returns dcP23RipY.
                Return Me.dcP23RipY
            End Get
        End Property
        
        Public ReadOnly Property P23DicColumn() As DataColumn
            Get
                ' P23Dic and P23Spe close the group in the same Dic-then-Spe order used in P2, P4,
                ' P5 and P7.
                Return Me.dcP23Dic
            End Get
        End Property
        
        Public ReadOnly Property P23SpeColumn() As DataColumn
            Get
                ' P23SpeColumn returns dcP23Spe, the last P23 field.
                Return Me.dcP23Spe
            End Get
        End Property
        
        ''' <summary>
        ''' P24 is a single column with its own NumIns_P24 count. P25, declared next, has no count.
        ''' </summary>
        Public ReadOnly Property P24Column() As DataColumn
            Get
                ' P24Column returns dcP24. The group has no suffixed members.
                Return Me.dcP24
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P24Column() As DataColumn
            Get
                ' NumIns_P24 directly follows P24, so its count is placed after its column.
                Return Me.dcNumIns_P24
            End Get
        End Property
        
        Public ReadOnly Property P25Column() As DataColumn
            Get
                ' P25Column returns dcP25 and has no suffixed members.
                Return Me.dcP25
            End Get
        End Property
        
        ''' <summary>
        ''' The P26 columns come in seven sets, _1 through _7. Each set has Cod, c1, Dic and Spe, in
        ''' that order, and NumIns_P26 follows the seventh set. The c1 member keeps its name in
        ''' every set, so P26c1_3 is the c1 column of set 3.
        ''' </summary>
        Public ReadOnly Property P26Cod_1Column() As DataColumn
            Get
                ' P26Cod_1 starts set 1. The code column leads each of the seven P26 sets.
                Return Me.dcP26Cod_1
            End Get
        End Property
        
        Public ReadOnly Property P26c1_1Column() As DataColumn
            Get
                ' P26c1_1Column returns dcP26c1_1.
                Return Me.dcP26c1_1
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_1Column() As DataColumn
            Get
                ' P26Dic_1Column returns dcP26Dic_1.
                Return Me.dcP26Dic_1
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_1Column() As DataColumn
            Get
                ' P26Spe_1 ends set 1.
                Return Me.dcP26Spe_1
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_2Column() As DataColumn
            Get
                ' P26Cod_2 starts set 2.
                Return Me.dcP26Cod_2
            End Get
        End Property
        
        Public ReadOnly Property P26c1_2Column() As DataColumn
            Get
                ' P26c1_2Column returns dcP26c1_2.
                Return Me.dcP26c1_2
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_2Column() As DataColumn
            Get
                ' P26Dic_2Column returns dcP26Dic_2.
                Return Me.dcP26Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_2Column() As DataColumn
            Get
                ' P26Spe_2 ends set 2.
                Return Me.dcP26Spe_2
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_3Column() As DataColumn
            Get
                ' P26Cod_3 starts set 3.
                Return Me.dcP26Cod_3
            End Get
        End Property
        
        Public ReadOnly Property P26c1_3Column() As DataColumn
            Get
                ' P26c1_3Column returns dcP26c1_3.
                Return Me.dcP26c1_3
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_3Column() As DataColumn
            Get
                ' P26Dic_3Column returns dcP26Dic_3.
                Return Me.dcP26Dic_3
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_3Column() As DataColumn
            Get
                ' P26Spe_3 ends set 3.
                Return Me.dcP26Spe_3
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_4Column() As DataColumn
            Get
                ' P26Cod_4 starts set 4.
                Return Me.dcP26Cod_4
            End Get
        End Property
        
        Public ReadOnly Property P26c1_4Column() As DataColumn
            Get
                ' P26c1_4Column returns dcP26c1_4.
                Return Me.dcP26c1_4
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_4Column() As DataColumn
            Get
                ' P26Dic_4Column returns dcP26Dic_4.
                Return Me.dcP26Dic_4
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_4Column() As DataColumn
            Get
                ' P26Spe_4 ends set 4.
                Return Me.dcP26Spe_4
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_5Column() As DataColumn
            Get
                ' P26Cod_5 starts set 5.
                Return Me.dcP26Cod_5
            End Get
        End Property
        
        Public ReadOnly Property P26c1_5Column() As DataColumn
            Get
                ' P26c1_5Column returns dcP26c1_5.
                Return Me.dcP26c1_5
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_5Column() As DataColumn
            Get
                ' P26Dic_5Column returns dcP26Dic_5.
                Return Me.dcP26Dic_5
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_5Column() As DataColumn
            Get
                ' P26Spe_5 ends set 5.
                Return Me.dcP26Spe_5
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_6Column() As DataColumn
            Get
                ' P26Cod_6 starts set 6.
                Return Me.dcP26Cod_6
            End Get
        End Property
        
        Public ReadOnly Property P26c1_6Column() As DataColumn
            Get
                ' P26c1_6Column returns dcP26c1_6.
                Return Me.dcP26c1_6
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_6Column() As DataColumn
            Get
                ' P26Dic_6Column returns dcP26Dic_6.
                Return Me.dcP26Dic_6
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_6Column() As DataColumn
            Get
                ' P26Spe_6 ends set 6.
                Return Me.dcP26Spe_6
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_7Column() As DataColumn
            Get
                ' P26Cod_7 starts set 7, the last P26 set.
                Return Me.dcP26Cod_7
            End Get
        End Property
        
        Public ReadOnly Property P26c1_7Column() As DataColumn
            Get
                ' P26c1_7Column returns dcP26c1_7.
                Return Me.dcP26c1_7
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_7Column() As DataColumn
            Get
                ' P26Dic_7Column returns dcP26Dic_7.
                Return Me.dcP26Dic_7
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_7Column() As DataColumn
            Get
                ' P26Spe_7 is the last P26 member before NumIns_P26.
                Return Me.dcP26Spe_7
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P26Column() As DataColumn
            Get
                ' NumIns_P26Column returns dcNumIns_P26, a single field for all seven sets.
                Return Me.dcNumIns_P26
            End Get
        End Property
        
        ''' <summary>
        ''' P27 through P30 each have c1, c2 and c3, and P27 also has SogCar. None of these groups
        ''' has a NumIns column.
        ''' </summary>
        Public ReadOnly Property P27SogCarColumn() As DataColumn
            Get
                ' P27SogCar is declared before P27c1, so P27 has four accessors where P28 to P30
                ' have three.
                Return Me.dcP27SogCar
            End Get
        End Property
        
        Public ReadOnly Property P27c1Column() As DataColumn
            Get
                ' P27c1Column returns dcP27c1.
                Return Me.dcP27c1
            End Get
        End Property
        
        Public ReadOnly Property P27c2Column() As DataColumn
            Get
                ' P27c2Column returns dcP27c2.
                Return Me.dcP27c2
            End Get
        End Property
        
        Public ReadOnly Property P27c3Column() As DataColumn
            Get
                ' P27c3Column returns dcP27c3.
                Return Me.dcP27c3
            End Get
        End Property
        
        Public ReadOnly Property P28c1Column() As DataColumn
            Get
                ' P28c1 starts a group with only the c1 to c3 columns.
                Return Me.dcP28c1
            End Get
        End Property
        
        Public ReadOnly Property P28c2Column() As DataColumn
            Get
                ' P28c2Column returns dcP28c2.
                Return Me.dcP28c2
            End Get
        End Property
        
        Public ReadOnly Property P28c3Column() As DataColumn
            Get
                ' P28c3Column returns dcP28c3.
                Return Me.dcP28c3
            End Get
        End Property
        
        Public ReadOnly Property P29c1Column() As DataColumn
            Get
                ' P29c1 starts a group with the same three members as P28.
                Return Me.dcP29c1
            End Get
        End Property
        
        Public ReadOnly Property P29c2Column() As DataColumn
            Get
                ' P29c2Column returns dcP29c2.
                Return Me.dcP29c2
            End Get
        End Property
        
        Public ReadOnly Property P29c3Column() As DataColumn
            Get
                ' P29c3Column returns dcP29c3.
                Return Me.dcP29c3
            End Get
        End Property
        
        Public ReadOnly Property P30c1Column() As DataColumn
            Get
                ' P30c1 starts the last of the c1 to c3 groups.
                Return Me.dcP30c1
            End Get
        End Property
        
        Public ReadOnly Property P30c2Column() As DataColumn
            Get
                ' P30c2Column returns dcP30c2.
                Return Me.dcP30c2
            End Get
        End Property
        
        Public ReadOnly Property P30c3Column() As DataColumn
            Get
                ' P30c3 is followed by NumIns_P32, with nothing named P31 in between.
                Return Me.dcP30c3
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P32 is declared before the P32 columns. The P4, P7, P22 and P26 counts are placed
        ''' after theirs.
        ''' </summary>
        Public ReadOnly Property NumIns_P32Column() As DataColumn
            Get
                ' NumIns_P32Column returns dcNumIns_P32, declared directly before P32DatStipSon.
                Return Me.dcNumIns_P32
            End Get
        End Property
        
        ''' <summary>
        ''' The P32 columns pair a Son variant with a plain one: SpesaManSon with SpesaMan, SpesaSon
        ''' with Spesa, and IntSon with Int. P32Tot has no Son variant.
        ''' </summary>
        Public ReadOnly Property P32DatStipSonColumn() As DataColumn
            Get
                ' P32DatStipSon has no plain P32DatStip accessor among those declared here.
                Return Me.dcP32DatStipSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaManSonColumn() As DataColumn
            Get
                ' P32SpesaManSon pairs with P32SpesaMan, declared four accessors later.
                Return Me.dcP32SpesaManSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaSonColumn() As DataColumn
            Get
                ' P32SpesaSon pairs with P32Spesa.
                Return Me.dcP32SpesaSon
            End Get
        End Property
        
        Public ReadOnly Property P32IntSonColumn() As DataColumn
            Get
                ' P32IntSon pairs with P32Int. All Son columns are declared before the plain ones.
                Return Me.dcP32IntSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaManColumn() As DataColumn
            Get
                ' P32SpesaMan starts the plain P32 columns, in the same order as their Son
                ' counterparts.
                Return Me.dcP32SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaColumn() As DataColumn
            Get
                ' P32SpesaColumn returns dcP32Spesa.
                Return Me.dcP32Spesa
            End Get
        End Property
        
        Public ReadOnly Property P32IntColumn() As DataColumn
            Get
                ' P32IntColumn returns dcP32Int.
                Return Me.dcP32Int
            End Get
        End Property
        
        Public ReadOnly Property P32TotColumn() As DataColumn
            Get
                ' P32Tot closes the P32 group.
                Return Me.dcP32Tot
            End Get
        End Property
        
        ''' <summary>
        ''' P33 has Restituite, Residuo and Totale. It has no NumIns column.
        ''' </summary>
        Public ReadOnly Property P33RestituiteColumn() As DataColumn
            Get
                ' P33Restituite is declared before P33Residuo and P33Totale.
                Return Me.dcP33Restituite
            End Get
        End Property
        
        Public ReadOnly Property P33ResiduoColumn() As DataColumn
            Get
                ' P33ResiduoColumn returns dcP33Residuo, a different field from dcP36Residuo.
                Return Me.dcP33Residuo
            End Get
        End Property
        
        Public ReadOnly Property P33TotaleColumn() As DataColumn
            Get
                ' P33Totale ends the P33 group. NumIns_P34 follows it.
                Return Me.dcP33Totale
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P34 precedes the P34 columns, as NumIns_P32 does for P32.
        ''' </summary>
        Public ReadOnly Property NumIns_P34Column() As DataColumn
            Get
                ' NumIns_P34Column returns dcNumIns_P34.
                Return Me.dcNumIns_P34
            End Get
        End Property
        
        Public ReadOnly Property P34ParIvaColumn() As DataColumn
            Get
                ' P34ParIva opens the P34 columns. P56_ParIva is a separate field in the P56
                ' group.
                Return Me.dcP34ParIva
            End Get
        End Property
        
        Public ReadOnly Property P34ImpColumn() As DataColumn
            Get
                ' P34ImpColumn returns dcP34Imp.
                Return Me.dcP34Imp
            End Get
        End Property
        
        Public ReadOnly Property P34DeduzioneColumn() As DataColumn
            Get
                ' P34DeduzioneColumn returns dcP34Deduzione.
                Return Me.dcP34Deduzione
            End Get
        End Property
        
        Public ReadOnly Property P34RL34Column() As DataColumn
            Get
                ' P34RL34Column returns dcP34RL34.
                Return Me.dcP34RL34
            End Get
        End Property
        
        Public ReadOnly Property P34TotaleImportoColumn() As DataColumn
            Get
                ' P34TotaleImporto comes just before the three P34Res columns.
                Return Me.dcP34TotaleImporto
            End Get
        End Property
        
        ''' <summary>
        ''' The three P34Res columns differ only in their numeric suffix.
        ''' </summary>
        Public ReadOnly Property P34Res2021Column() As DataColumn
            Get
                ' The P34Res columns are declared in descending order of suffix, starting with
                ' P34Res2021.
                Return Me.dcP34Res2021
            End Get
        End Property
        
        Public ReadOnly Property P34Res2020Column() As DataColumn
            Get
                ' P34Res2020Column returns dcP34Res2020.
                Return Me.dcP34Res2020
            End Get
        End Property
        
        Public ReadOnly Property P34Res2019Column() As DataColumn
            Get
                ' P34Res2019 is the last of the three P34Res columns.
                Return Me.dcP34Res2019
            End Get
        End Property
        
        ''' <summary>
        ''' P34Provenienza is separate from the table-level Provenienza column declared near the
        ''' top.
        ''' </summary>
        Public ReadOnly Property P34ProvenienzaColumn() As DataColumn
            Get
                ' The field is dcP34Provenienza, not dcProvenienza, so the two Provenienza
                ' accessors never return the same column.
                Return Me.dcP34Provenienza
            End Get
        End Property
        
        Public ReadOnly Property P34ProStatoColumn() As DataColumn
            Get
                ' P34ProStato is the last P34 accessor.
                Return Me.dcP34ProStato
            End Get
        End Property
        
        ''' <summary>
        ''' P36 has c1 to c3 and a run of Residuo columns: ResiduoNew, Residuo, ResiduoPrec and
        ''' ResiduoPrecPrec. P36_Irpef uses an underscore that the other P36 names do not.
        ''' </summary>
        Public ReadOnly Property P36c1Column() As DataColumn
            Get
                ' P36c1 starts P36 with the same c1 to c3 run used in P27 to P30.
                Return Me.dcP36c1
            End Get
        End Property
        
        Public ReadOnly Property P36c2Column() As DataColumn
            Get
                ' P36c2Column returns dcP36c2.
                Return Me.dcP36c2
            End Get
        End Property
        
        Public ReadOnly Property P36c3Column() As DataColumn
            Get
                ' P36c3Column returns dcP36c3.
                Return Me.dcP36c3
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoNewColumn() As DataColumn
            Get
                ' P36ResiduoNew comes before the plain P36Residuo, and the Prec forms follow it.
                Return Me.dcP36ResiduoNew
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoColumn() As DataColumn
            Get
                ' P36ResiduoColumn returns dcP36Residuo.
                Return Me.dcP36Residuo
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoPrecColumn() As DataColumn
            Get
                ' P36ResiduoPrecColumn returns dcP36ResiduoPrec.
                Return Me.dcP36ResiduoPrec
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoPrecPrecColumn() As DataColumn
            Get
                ' P36ResiduoPrecPrec ends the Residuo run.
                Return Me.dcP36ResiduoPrecPrec
            End Get
        End Property
        
        Public ReadOnly Property P36_IrpefColumn() As DataColumn
            Get
                ' P36_IrpefColumn returns dcP36_Irpef, the last P36 field.
                Return Me.dcP36_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P39TotColumn() As DataColumn
            Get
                ' P39Tot is a single accessor with no companions, between P36 and the IIIA to IIIC
                ' counts.
                Return Me.dcP39Tot
            End Get
        End Property
        
        ''' <summary>
        ''' No other accessor in this table shares the IIIA, IIIB or IIIC suffix of these three
        ''' counts.
        ''' </summary>
        Public ReadOnly Property NumIns_IIIAColumn() As DataColumn
            Get
                ' NumIns_IIIAColumn returns dcNumIns_IIIA.
                Return Me.dcNumIns_IIIA
            End Get
        End Property
        
        Public ReadOnly Property NumIns_IIIBColumn() As DataColumn
            Get
                ' NumIns_IIIBColumn returns dcNumIns_IIIB.
                Return Me.dcNumIns_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumIns_IIICColumn() As DataColumn
            Get
                ' NumIns_IIIC is the last of the three counts before P48.
                Return Me.dcNumIns_IIIC
            End Get
        End Property
        
        ''' <summary>
        ''' P48Tot and P49Tot use the same suffix list in the same order: 60, 50, 65, 70, 75, 80,
        ''' 85, 90, 110, then BonusVerde. The list is not in numeric order, because 50 comes after
        ''' 60.
        ''' </summary>
        Public ReadOnly Property P48Tot60Column() As DataColumn
            Get
                ' P48Tot60 is the first entry in the suffix list.
                Return Me.dcP48Tot60
            End Get
        End Property
        
        Public ReadOnly Property P48Tot50Column() As DataColumn
            Get
                ' P48Tot50 comes second, after 60.
                Return Me.dcP48Tot50
            End Get
        End Property
        
        Public ReadOnly Property P48Tot65Column() As DataColumn
            Get
                ' P48Tot65Column returns dcP48Tot65.
                Return Me.dcP48Tot65
            End Get
        End Property
        
        Public ReadOnly Property P48Tot70Column() As DataColumn
            Get
                ' P48Tot70Column returns dcP48Tot70.
                Return Me.dcP48Tot70
            End Get
        End Property
        
        Public ReadOnly Property P48Tot75Column() As DataColumn
            Get
                ' P48Tot75Column returns dcP48Tot75.
                Return Me.dcP48Tot75
            End Get
        End Property
        
        Public ReadOnly Property P48Tot80Column() As DataColumn
            Get
                ' P48Tot80Column returns dcP48Tot80.
                Return Me.dcP48Tot80
            End Get
        End Property
        
        Public ReadOnly Property P48Tot85Column() As DataColumn
            Get
                ' P48Tot85Column returns dcP48Tot85.
                Return Me.dcP48Tot85
            End Get
        End Property
        
        Public ReadOnly Property P48Tot90Column() As DataColumn
            Get
                ' P48Tot90Column returns dcP48Tot90.
                Return Me.dcP48Tot90
            End Get
        End Property
        
        Public ReadOnly Property P48Tot110Column() As DataColumn
            Get
                ' P48Tot110 is the last numbered P48 column.
                Return Me.dcP48Tot110
            End Get
        End Property
        
        Public ReadOnly Property P48TotBonusVerdeColumn() As DataColumn
            Get
                ' P48TotBonusVerde ends the P48 list, directly after 110.
                Return Me.dcP48TotBonusVerde
            End Get
        End Property
        
        Public ReadOnly Property P49Tot60Column() As DataColumn
            Get
                ' P49Tot60 starts the P49 list in the same order as P48.
                Return Me.dcP49Tot60
            End Get
        End Property
        
        Public ReadOnly Property P49Tot50Column() As DataColumn
            Get
                ' P49Tot50Column returns dcP49Tot50.
                Return Me.dcP49Tot50
            End Get
        End Property
        
        Public ReadOnly Property P49Tot65Column() As DataColumn
            Get
                ' P49Tot65Column returns dcP49Tot65.
                Return Me.dcP49Tot65
            End Get
        End Property
        
        Public ReadOnly Property P49Tot70Column() As DataColumn
            Get
                ' P49Tot70Column returns dcP49Tot70.
                Return Me.dcP49Tot70
            End Get
        End Property
        
        Public ReadOnly Property P49Tot75Column() As DataColumn
            Get
                ' P49Tot75Column returns dcP49Tot75.
                Return Me.dcP49Tot75
            End Get
        End Property
        
        Public ReadOnly Property P49Tot80Column() As DataColumn
            Get
                ' P49Tot80Column returns dcP49Tot80.
                Return Me.dcP49Tot80
            End Get
        End Property
        
        Public ReadOnly Property P49Tot85Column() As DataColumn
            Get
                ' P49Tot85Column returns dcP49Tot85.
                Return Me.dcP49Tot85
            End Get
        End Property
        
        Public ReadOnly Property P49Tot90Column() As DataColumn
            Get
                ' P49Tot90Column returns dcP49Tot90.
                Return Me.dcP49Tot90
            End Get
        End Property
        
        Public ReadOnly Property P49Tot110Column() As DataColumn
            Get
                ' P49Tot110 is followed by P49TotDetrRN, where P48Tot110 is followed by
                ' BonusVerde.
                Return Me.dcP49Tot110
            End Get
        End Property
        
        ''' <summary>
        ''' P49TotDetrRN has no P48 counterpart. It sits between the 110 and BonusVerde columns, so
        ''' the P49 list is one longer than P48.
        ''' </summary>
        Public ReadOnly Property P49TotDetrRNColumn() As DataColumn
            Get
                ' P49TotDetrRNColumn returns dcP49TotDetrRN.
                Return Me.dcP49TotDetrRN
            End Get
        End Property
        
        Public ReadOnly Property P49TotBonusVerdeColumn() As DataColumn
            Get
                ' P49TotBonusVerde ends the P49 list.
                Return Me.dcP49TotBonusVerde
            End Get
        End Property
        
        ''' <summary>
        ''' The P56 columns form a first set, then a second set headed by NumIns_P56C and
        ''' P56_ParIva. The second set's members end in 2, except P56_Per2C4, which puts the 2
        ''' before C4.
        ''' </summary>
        Public ReadOnly Property NumIns_P56Column() As DataColumn
            Get
                ' NumIns_P56 precedes the first P56 set. NumIns_P56C precedes the second.
                Return Me.dcNumIns_P56
            End Get
        End Property
        
        Public ReadOnly Property P56_CodiceColumn() As DataColumn
            Get
                ' P56_Codice pairs with P56_Codice2 in the second set.
                Return Me.dcP56_Codice
            End Get
        End Property
        
        Public ReadOnly Property P56_AnnoColumn() As DataColumn
            Get
                ' P56_Anno pairs with P56_Anno2.
                Return Me.dcP56_Anno
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoSpesaColumn() As DataColumn
            Get
                ' P56_ImportoSpesa pairs with P56_ImportoSpesa2.
                Return Me.dcP56_ImportoSpesa
            End Get
        End Property
        
        ''' <summary>
        ''' P56_Perc and P56_Importo have no counterpart ending in 2 in the second P56 set.
        ''' </summary>
        Public ReadOnly Property P56_PercColumn() As DataColumn
            Get
                ' P56_PercColumn returns dcP56_Perc. P57_Perc is a different field.
                Return Me.dcP56_Perc
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoColumn() As DataColumn
            Get
                ' P56_ImportoColumn returns dcP56_Importo. P57_Importo is a different field.
                Return Me.dcP56_Importo
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoCalcColumn() As DataColumn
            Get
                ' P56_ImportoCalc pairs with P56_ImportoCalc2.
                Return Me.dcP56_ImportoCalc
            End Get
        End Property
        
        Public ReadOnly Property P56_PerC4Column() As DataColumn
            Get
                ' P56_PerC4 pairs with P56_Per2C4, where the 2 comes before C4.
                Return Me.dcP56_PerC4
            End Get
        End Property
        
        Public ReadOnly Property P56_RataColumn() As DataColumn
            Get
                ' P56_Rata pairs with P56_Rata2.
                Return Me.dcP56_Rata
            End Get
        End Property
        
        Public ReadOnly Property P56_OpzioneColumn() As DataColumn
            Get
                ' P56_Opzione pairs with P56_Opzione2.
                Return Me.dcP56_Opzione
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoRataColumn() As DataColumn
            Get
                ' P56_ImportoRata pairs with P56_ImportoRata2 and ends the first set's numbered
                ' pairs.
                Return Me.dcP56_ImportoRata
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpett and P56_TotRataSpett56 follow the first P56 set. P56_TotRataSpett2,
        ''' declared later, follows the second set.
        ''' </summary>
        Public ReadOnly Property P56_TotRataSpettColumn() As DataColumn
            Get
                ' P56_TotRataSpett comes directly after the first set.
                Return Me.dcP56_TotRataSpett
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett56Column() As DataColumn
            Get
                ' P56_TotRataSpett56 carries a 56 suffix, and so differs from P56_TotRataSpett2.
                Return Me.dcP56_TotRataSpett56
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P56CColumn() As DataColumn
            Get
                ' NumIns_P56C heads the second P56 set.
                Return Me.dcNumIns_P56C
            End Get
        End Property
        
        Public ReadOnly Property P56_ParIvaColumn() As DataColumn
            Get
                ' P56_ParIva is only in the second set. The first set has no ParIva column.
                Return Me.dcP56_ParIva
            End Get
        End Property
        
        Public ReadOnly Property P56_Codice2Column() As DataColumn
            Get
                ' P56_Codice2Column returns dcP56_Codice2.
                Return Me.dcP56_Codice2
            End Get
        End Property
        
        Public ReadOnly Property P56_Anno2Column() As DataColumn
            Get
                ' P56_Anno2Column returns dcP56_Anno2.
                Return Me.dcP56_Anno2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa2Column() As DataColumn
            Get
                ' P56_ImportoSpesa2Column returns dcP56_ImportoSpesa2.
                Return Me.dcP56_ImportoSpesa2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoCalc2Column() As DataColumn
            Get
                ' P56_ImportoCalc2 directly follows P56_ImportoSpesa2, because the second set has
                ' no Perc or Importo.
                Return Me.dcP56_ImportoCalc2
            End Get
        End Property
        
        Public ReadOnly Property P56_Per2C4Column() As DataColumn
            Get
                ' P56_Per2C4Column returns dcP56_Per2C4, with the 2 before C4.
                Return Me.dcP56_Per2C4
            End Get
        End Property
        
        Public ReadOnly Property P56_Rata2Column() As DataColumn
            Get
                ' P56_Rata2Column returns dcP56_Rata2.
                Return Me.dcP56_Rata2
            End Get
        End Property
        
        Public ReadOnly Property P56_Opzione2Column() As DataColumn
            Get
                ' P56_Opzione2Column returns dcP56_Opzione2.
                Return Me.dcP56_Opzione2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoRata2Column() As DataColumn
            Get
                ' P56_ImportoRata2 ends the second set's numbered pairs.
                Return Me.dcP56_ImportoRata2
            End Get
        End Property
        
        ''' <summary>
        ''' Each TotRSpet110 total has a _4 and a _5 form, and each of those has a c companion. The
        ''' two TotRataSpe110 columns use the same _4 and _5 suffixes without a c companion.
        ''' </summary>
        Public ReadOnly Property P56_TotRSpet110_4Column() As DataColumn
            Get
                ' P56_TotRSpet110_4 is the plain _4 form. Its c companion follows it.
                Return Me.dcP56_TotRSpet110_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_4Column() As DataColumn
            Get
                ' P56_TotRSpet110c_4 puts the c before _4, not after it.
                Return Me.dcP56_TotRSpet110c_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_5Column() As DataColumn
            Get
                ' P56_TotRSpet110_5 is the plain _5 form.
                Return Me.dcP56_TotRSpet110_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_5Column() As DataColumn
            Get
                ' P56_TotRSpet110c_5 is the c companion of the _5 form.
                Return Me.dcP56_TotRSpet110c_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_4Column() As DataColumn
            Get
                ' P56_TotRataSpe110_4 spells TotRataSpe in full, where the columns above use
                ' TotRSpet.
                Return Me.dcP56_TotRataSpe110_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_5Column() As DataColumn
            Get
                ' P56_TotRataSpe110_5Column returns dcP56_TotRataSpe110_5.
                Return Me.dcP56_TotRataSpe110_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett2Column() As DataColumn
            Get
                ' P56_TotRataSpett2 follows the 110 totals but belongs with the second P56 set.
                Return Me.dcP56_TotRataSpett2
            End Get
        End Property
        
        ''' <summary>
        ''' TotRSpet90 and TotRSpet70 follow the same pattern: a plain total, a _56 form and a _56c
        ''' form.
        ''' </summary>
        Public ReadOnly Property P56_TotRSpet90Column() As DataColumn
            Get
                ' P56_TotRSpet90 is the plain 90 total.
                Return Me.dcP56_TotRSpet90
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet90_56Column() As DataColumn
            Get
                ' P56_TotRSpet90_56 is the _56 form of the 90 total.
                Return Me.dcP56_TotRSpet90_56
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet90_56cColumn() As DataColumn
            Get
                ' P56_TotRSpet90_56c puts the c after _56, where the 110 forms put it before the
                ' suffix.
                Return Me.dcP56_TotRSpet90_56c
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70Column() As DataColumn
            Get
                ' P56_TotRSpet70 is the plain 70 total, declared after the 90 group.
                Return Me.dcP56_TotRSpet70
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70_56Column() As DataColumn
            Get
                ' P56_TotRSpet70_56Column returns dcP56_TotRSpet70_56.
                Return Me.dcP56_TotRSpet70_56
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70_56cColumn() As DataColumn
            Get
                ' P56_TotRSpet70_56c is the last P56 accessor.
                Return Me.dcP56_TotRSpet70_56c
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P57 precedes the P57 columns, which are NRata, SpeArredo, Perc, Importo and Calc.
        ''' </summary>
        Public ReadOnly Property NumIns_P57Column() As DataColumn
            Get
                ' NumIns_P57Column returns dcNumIns_P57, declared before the P57 columns.
                Return Me.dcNumIns_P57
            End Get
        End Property
        
        Public ReadOnly Property P57_NRataColumn() As DataColumn
            Get
                ' P57_NRata starts the P57 columns.
                Return Me.dcP57_NRata
            End Get
        End Property
        
        Public ReadOnly Property P57_SpeArredoColumn() As DataColumn
            Get
                ' P57_SpeArredoColumn returns dcP57_SpeArredo.
                Return Me.dcP57_SpeArredo
            End Get
        End Property
        
        Public ReadOnly Property P57_PercColumn() As DataColumn
            Get
                ' P57_Perc is a separate field from P56_Perc, dcP57_Perc.
                Return Me.dcP57_Perc
            End Get
        End Property
        
        Public ReadOnly Property P57_ImportoColumn() As DataColumn
            Get
                ' P57_Importo is a separate field from P56_Importo, dcP57_Importo.
                Return Me.dcP57_Importo
            End Get
        End Property
        
        Public ReadOnly Property P57_CalcColumn() As DataColumn
            Get
                ' P57_Calc is the last accessor in this table. Its field is dcP57_Calc.
                Return Me.dcP57_Calc
            End Get
        End Property
        
    End Class
    
End Class

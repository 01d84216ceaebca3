Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_642
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_642DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The table holds one return section per row, with one column per value. Each ...Column
        ''' property returns a column object kept in a field of this instance rather than looking it
        ''' up by name. The row accessors read and write through these objects, so a property
        ''' returns Nothing for any column whose field has not been bound on this instance.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' FLAG's row accessor reads this property twice on each get or set, once to pick
                ' the cell and once for ColumnName. Both reads return the same column object as
                ' long as dcFLAG is not reassigned between them.
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' Like every ...Column property here, this is a plain field read with no lookup by
                ' name. Repeated calls return the same DataColumn object, so a caller may compare
                ' two results with Is. Renaming the column through its ColumnName leaves this
                ' property pointing at it.
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' The property hands out the live column object. A caller that changes settings
                ' such as ReadOnly or AllowDBNull changes them for this table and every row in it,
                ' not only for that caller.
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' New_740_642Row puts each column's DefaultValue into a new row before any setter
                ' runs. Changing DefaultValue through this object therefore changes what later new
                ' rows start with, and rows already created keep their values.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three values FindByKey searches on, followed by
        ''' ChiaveCustom and Sys_NumArc. The table's primary key must list these columns in that
        ''' same order, and nothing checks this at compile time.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Writing a different value into this column on a row already in the table moves
                ' that row in the primary key index. A later FindByKey must be given the new
                ' value. While constraints are enforced, a write that makes the three key values
                ' equal to another row's throws ConstraintException.
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second key value in FindByKey, between ChiavePadre and Sys_NumArc.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' The key is the combination of three values. Two rows may hold the same
                ' ChiaveCustom as long as their ChiavePadre or Sys_NumArc differs. For example,
                ' rows keyed A, X, 1 and A, X, 2 can both be stored.
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property DatiModCUColumn() As DataColumn
            Get
                Return dcDatiModCU
            End Get
        End Property

        ''' <summary>
        ''' Calc_L, Calc_L_IIB and Calc_L_III are spread out rather than grouped. The first comes
        ''' just before the L1 run, the second after L20Red and the third after QuotaCampione. Code
        ''' looking for all of them cannot rely on their position in the list.
        ''' </summary>
        Public ReadOnly Property Calc_LColumn() As DataColumn
            Get
                Return dcCalc_L
            End Get
        End Property

        ''' <summary>
        ''' This opens a run of eight groups of four columns: the plain L1 group, then L1B through
        ''' L1H. Each group has Tipo, Uti, Red and Rit in the same order, so the run has 32 column
        ''' properties.
        ''' </summary>
        Public ReadOnly Property L1TipoColumn() As DataColumn
            Get
                Return dcL1Tipo
            End Get
        End Property

        Public ReadOnly Property L1UtiColumn() As DataColumn
            Get
                Return dcL1Uti
            End Get
        End Property

        Public ReadOnly Property L1RedColumn() As DataColumn
            Get
                Return dcL1Red
            End Get
        End Property

        Public ReadOnly Property L1RitColumn() As DataColumn
            Get
                Return dcL1Rit
            End Get
        End Property

        ''' <summary>
        ''' Every name in the L1 groups after the first is built the same way, from L1, then the
        ''' group letter, then the member. For example, L1 plus B plus Tipo gives L1BTipo, and L1
        ''' plus H plus Rit gives L1HRit. The plain group simply leaves the letter out.
        ''' </summary>
        Public ReadOnly Property L1BTipoColumn() As DataColumn
            Get
                Return dcL1BTipo
            End Get
        End Property

        Public ReadOnly Property L1BUtiColumn() As DataColumn
            Get
                Return dcL1BUti
            End Get
        End Property

        Public ReadOnly Property L1BRedColumn() As DataColumn
            Get
                Return dcL1BRed
            End Get
        End Property

        Public ReadOnly Property L1BRitColumn() As DataColumn
            Get
                Return dcL1BRit
            End Get
        End Property

        ''' <summary>
        ''' Adding a member to one L1 letter group adds nothing to the others. Each group's four
        ''' columns are separate fields and separate properties, so a new member has to be repeated
        ''' for each of the eight letters.
        ''' </summary>
        Public ReadOnly Property L1CTipoColumn() As DataColumn
            Get
                Return dcL1CTipo
            End Get
        End Property

        Public ReadOnly Property L1CUtiColumn() As DataColumn
            Get
                Return dcL1CUti
            End Get
        End Property

        Public ReadOnly Property L1CRedColumn() As DataColumn
            Get
                Return dcL1CRed
            End Get
        End Property

        Public ReadOnly Property L1CRitColumn() As DataColumn
            Get
                Return dcL1CRit
            End Get
        End Property

        Public ReadOnly Property L1DTipoColumn() As DataColumn
            Get
                Return dcL1DTipo
            End Get
        End Property

        Public ReadOnly Property L1DUtiColumn() As DataColumn
            Get
                Return dcL1DUti
            End Get
        End Property

        Public ReadOnly Property L1DRedColumn() As DataColumn
            Get
                Return dcL1DRed
            End Get
        End Property

        Public ReadOnly Property L1DRitColumn() As DataColumn
            Get
                Return dcL1DRit
            End Get
        End Property

        Public ReadOnly Property L1ETipoColumn() As DataColumn
            Get
                Return dcL1ETipo
            End Get
        End Property

        Public ReadOnly Property L1EUtiColumn() As DataColumn
            Get
                Return dcL1EUti
            End Get
        End Property

        Public ReadOnly Property L1ERedColumn() As DataColumn
            Get
                Return dcL1ERed
            End Get
        End Property

        Public ReadOnly Property L1ERitColumn() As DataColumn
            Get
                Return dcL1ERit
            End Get
        End Property

        Public ReadOnly Property L1FTipoColumn() As DataColumn
            Get
                Return dcL1FTipo
            End Get
        End Property

        Public ReadOnly Property L1FUtiColumn() As DataColumn
            Get
                Return dcL1FUti
            End Get
        End Property

        Public ReadOnly Property L1FRedColumn() As DataColumn
            Get
                Return dcL1FRed
            End Get
        End Property

        Public ReadOnly Property L1FRitColumn() As DataColumn
            Get
                Return dcL1FRit
            End Get
        End Property

        Public ReadOnly Property L1GTipoColumn() As DataColumn
            Get
                Return dcL1GTipo
            End Get
        End Property

        Public ReadOnly Property L1GUtiColumn() As DataColumn
            Get
                Return dcL1GUti
            End Get
        End Property

        Public ReadOnly Property L1GRedColumn() As DataColumn
            Get
                Return dcL1GRed
            End Get
        End Property

        Public ReadOnly Property L1GRitColumn() As DataColumn
            Get
                Return dcL1GRit
            End Get
        End Property

        Public ReadOnly Property L1HTipoColumn() As DataColumn
            Get
                Return dcL1HTipo
            End Get
        End Property

        Public ReadOnly Property L1HUtiColumn() As DataColumn
            Get
                Return dcL1HUti
            End Get
        End Property

        Public ReadOnly Property L1HRedColumn() As DataColumn
            Get
                Return dcL1HRed
            End Get
        End Property

        Public ReadOnly Property L1HRitColumn() As DataColumn
            Get
                ' L1HRit closes the L1 run. The next property begins the L2 run, which uses the
                ' same eight letters but a smaller member set.
                Return dcL1HRit
            End Get
        End Property

        ''' <summary>
        ''' The L2 run mirrors the L1 run with eight letter groups, but each group holds only Tipo,
        ''' Red and Rit and has no Uti column. Code carried over from the L1 groups must drop the
        ''' Uti member, or it will ask for a property that does not exist.
        ''' </summary>
        Public ReadOnly Property L2TipoColumn() As DataColumn
            Get
                Return dcL2Tipo
            End Get
        End Property

        Public ReadOnly Property L2RedColumn() As DataColumn
            Get
                Return dcL2Red
            End Get
        End Property

        Public ReadOnly Property L2RitColumn() As DataColumn
            Get
                Return dcL2Rit
            End Get
        End Property

        ''' <summary>
        ''' The second L2 group is L2BTipo, L2BRed and L2BRit. The matching L1 group has four names,
        ''' L1BTipo, L1BUti, L1BRed and L1BRit.
        ''' </summary>
        Public ReadOnly Property L2BTipoColumn() As DataColumn
            Get
                Return dcL2BTipo
            End Get
        End Property

        Public ReadOnly Property L2BRedColumn() As DataColumn
            Get
                Return dcL2BRed
            End Get
        End Property

        Public ReadOnly Property L2BRitColumn() As DataColumn
            Get
                Return dcL2BRit
            End Get
        End Property

        Public ReadOnly Property L2CTipoColumn() As DataColumn
            Get
                Return dcL2CTipo
            End Get
        End Property

        Public ReadOnly Property L2CRedColumn() As DataColumn
            Get
                Return dcL2CRed
            End Get
        End Property

        Public ReadOnly Property L2CRitColumn() As DataColumn
            Get
                Return dcL2CRit
            End Get
        End Property

        Public ReadOnly Property L2DTipoColumn() As DataColumn
            Get
                Return dcL2DTipo
            End Get
        End Property

        Public ReadOnly Property L2DRedColumn() As DataColumn
            Get
                Return dcL2DRed
            End Get
        End Property

        Public ReadOnly Property L2DRitColumn() As DataColumn
            Get
                Return dcL2DRit
            End Get
        End Property

        Public ReadOnly Property L2ETipoColumn() As DataColumn
            Get
                Return dcL2ETipo
            End Get
        End Property

        Public ReadOnly Property L2ERedColumn() As DataColumn
            Get
                Return dcL2ERed
            End Get
        End Property

        Public ReadOnly Property L2ERitColumn() As DataColumn
            Get
                Return dcL2ERit
            End Get
        End Property

        Public ReadOnly Property L2FTipoColumn() As DataColumn
            Get
                Return dcL2FTipo
            End Get
        End Property

        Public ReadOnly Property L2FRedColumn() As DataColumn
            Get
                Return dcL2FRed
            End Get
        End Property

        Public ReadOnly Property L2FRitColumn() As DataColumn
            Get
                Return dcL2FRit
            End Get
        End Property

        Public ReadOnly Property L2GTipoColumn() As DataColumn
            Get
                Return dcL2GTipo
            End Get
        End Property

        Public ReadOnly Property L2GRedColumn() As DataColumn
            Get
                Return dcL2GRed
            End Get
        End Property

        Public ReadOnly Property L2GRitColumn() As DataColumn
            Get
                Return dcL2GRit
            End Get
        End Property

        Public ReadOnly Property L2HTipoColumn() As DataColumn
            Get
                Return dcL2HTipo
            End Get
        End Property

        Public ReadOnly Property L2HRedColumn() As DataColumn
            Get
                Return dcL2HRed
            End Get
        End Property

        ''' <summary>
        ''' L2HRit ends the L2 run. Together the L1 and L2 runs expose 32 plus 24, that is 56,
        ''' column properties.
        ''' </summary>
        Public ReadOnly Property L2HRitColumn() As DataColumn
            Get
                Return dcL2HRit
            End Get
        End Property

        Public ReadOnly Property SoggContPrevColumn() As DataColumn
            Get
                Return dcSoggContPrev
            End Get
        End Property

        Public ReadOnly Property L3TotRedColumn() As DataColumn
            Get
                Return dcL3TotRed
            End Get
        End Property

        Public ReadOnly Property L3TotRitColumn() As DataColumn
            Get
                Return dcL3TotRit
            End Get
        End Property

        ''' <summary>
        ''' NumMod_IB, like NumIns_L10 further down, puts its qualifier after an underscore instead
        ''' of after an L section number. A search for names starting with L does not find it.
        ''' </summary>
        Public ReadOnly Property NumMod_IBColumn() As DataColumn
            Get
                Return dcNumMod_IB
            End Get
        End Property

        ''' <summary>
        ''' The L4 section holds eight columns, from L4Red to L4ImpEst, with no letter variants.
        ''' Unlike the L1 and L2 runs, no name here repeats with B through H.
        ''' </summary>
        Public ReadOnly Property L4RedColumn() As DataColumn
            Get
                Return dcL4Red
            End Get
        End Property

        Public ReadOnly Property L4CreFoComColumn() As DataColumn
            Get
                Return dcL4CreFoCom
            End Get
        End Property

        Public ReadOnly Property L4CreEstColumn() As DataColumn
            Get
                Return dcL4CreEst
            End Get
        End Property

        Public ReadOnly Property L4RitColumn() As DataColumn
            Get
                Return dcL4Rit
            End Get
        End Property

        Public ReadOnly Property L4EccColumn() As DataColumn
            Get
                Return dcL4Ecc
            End Get
        End Property

        Public ReadOnly Property L4AltriCreColumn() As DataColumn
            Get
                Return dcL4AltriCre
            End Get
        End Property

        Public ReadOnly Property L4AccColumn() As DataColumn
            Get
                Return dcL4Acc
            End Get
        End Property

        Public ReadOnly Property L4ImpEstColumn() As DataColumn
            Get
                Return dcL4ImpEst
            End Get
        End Property

        ''' <summary>
        ''' From L5 through L9 each section has one Red and one Spe column. L6 alone in that range
        ''' adds RedBis and SpeBis, so it has four columns where the others have two.
        ''' </summary>
        Public ReadOnly Property L5RedColumn() As DataColumn
            Get
                Return dcL5Red
            End Get
        End Property

        Public ReadOnly Property L5SpeColumn() As DataColumn
            Get
                Return dcL5Spe
            End Get
        End Property

        Public ReadOnly Property L6RedColumn() As DataColumn
            Get
                Return dcL6Red
            End Get
        End Property

        Public ReadOnly Property L6SpeColumn() As DataColumn
            Get
                Return dcL6Spe
            End Get
        End Property

        ''' <summary>
        ''' L6RedBis and L6SpeBis follow the Red, Spe order of the first pair. The Bis pair lines up
        ''' with the plain pair member by member.
        ''' </summary>
        Public ReadOnly Property L6RedBisColumn() As DataColumn
            Get
                Return dcL6RedBis
            End Get
        End Property

        Public ReadOnly Property L6SpeBisColumn() As DataColumn
            Get
                Return dcL6SpeBis
            End Get
        End Property

        Public ReadOnly Property L7RedColumn() As DataColumn
            Get
                Return dcL7Red
            End Get
        End Property

        Public ReadOnly Property L7SpeColumn() As DataColumn
            Get
                Return dcL7Spe
            End Get
        End Property

        Public ReadOnly Property L8RedColumn() As DataColumn
            Get
                Return dcL8Red
            End Get
        End Property

        Public ReadOnly Property L8SpeColumn() As DataColumn
            Get
                Return dcL8Spe
            End Get
        End Property

        Public ReadOnly Property L9RedColumn() As DataColumn
            Get
                Return dcL9Red
            End Get
        End Property

        Public ReadOnly Property L9SpeColumn() As DataColumn
            Get
                Return dcL9Spe
            End Get
        End Property

        ''' <summary>
        ''' L10 has ten columns: Red and Spe, then CS, RedCS, SpeCS, CodiceCIN, LocCS, LocCSc7,
        ''' TotRedditi and TotSpese. NumIns_L10 follows them, with its section number after the
        ''' underscore rather than after L.
        ''' </summary>
        Public ReadOnly Property L10RedColumn() As DataColumn
            Get
                Return dcL10Red
            End Get
        End Property

        Public ReadOnly Property L10SpeColumn() As DataColumn
            Get
                Return dcL10Spe
            End Get
        End Property

        Public ReadOnly Property L10CSColumn() As DataColumn
            Get
                Return dcL10CS
            End Get
        End Property

        Public ReadOnly Property L10RedCSColumn() As DataColumn
            Get
                Return dcL10RedCS
            End Get
        End Property

        Public ReadOnly Property L10SpeCSColumn() As DataColumn
            Get
                Return dcL10SpeCS
            End Get
        End Property

        Public ReadOnly Property L10CodiceCINColumn() As DataColumn
            Get
                Return dcL10CodiceCIN
            End Get
        End Property

        Public ReadOnly Property L10LocCSColumn() As DataColumn
            Get
                Return dcL10LocCS
            End Get
        End Property

        ''' <summary>
        ''' L10LocCSc7 shares the L10LocCS prefix. A match on names that start with L10LocCS finds
        ''' both columns, not one.
        ''' </summary>
        Public ReadOnly Property L10LocCSc7Column() As DataColumn
            Get
                Return dcL10LocCSc7
            End Get
        End Property

        Public ReadOnly Property L10TotRedditiColumn() As DataColumn
            Get
                Return dcL10TotRedditi
            End Get
        End Property

        Public ReadOnly Property L10TotSpeseColumn() As DataColumn
            Get
                Return dcL10TotSpese
            End Get
        End Property

        Public ReadOnly Property NumIns_L10Column() As DataColumn
            Get
                Return dcNumIns_L10
            End Get
        End Property

        Public ReadOnly Property L11RedColumn() As DataColumn
            Get
                Return dcL11Red
            End Get
        End Property

        ''' <summary>
        ''' L12Redc1_DivSucc and L12Redc1_QuoSoc come before L12Redc1 and share its prefix. A search
        ''' for names that start with L12Redc1 matches three columns.
        ''' </summary>
        Public ReadOnly Property L12Redc1_DivSuccColumn() As DataColumn
            Get
                Return dcL12Redc1_DivSucc
            End Get
        End Property

        Public ReadOnly Property L12Redc1_QuoSocColumn() As DataColumn
            Get
                Return dcL12Redc1_QuoSoc
            End Get
        End Property

        Public ReadOnly Property L12Redc1Column() As DataColumn
            Get
                Return dcL12Redc1
            End Get
        End Property

        Public ReadOnly Property L12Redc2Column() As DataColumn
            Get
                Return dcL12Redc2
            End Get
        End Property

        Public ReadOnly Property L12Redc3Column() As DataColumn
            Get
                Return dcL12Redc3
            End Get
        End Property

        ''' <summary>
        ''' L13 has two Punto4CU columns, ending in L and L1, then Red and RedBis. Here Red and
        ''' RedBis form the pair, where L6 used RedBis with SpeBis.
        ''' </summary>
        Public ReadOnly Property L13Punto4CU_LColumn() As DataColumn
            Get
                Return dcL13Punto4CU_L
            End Get
        End Property

        Public ReadOnly Property L13Punto4CU_L1Column() As DataColumn
            Get
                Return dcL13Punto4CU_L1
            End Get
        End Property

        Public ReadOnly Property L13RedColumn() As DataColumn
            Get
                Return dcL13Red
            End Get
        End Property

        Public ReadOnly Property L13RedBisColumn() As DataColumn
            Get
                Return dcL13RedBis
            End Get
        End Property

        ''' <summary>
        ''' L14 and L14B each have five columns in the same order: Punto4CU_V1, AltriDati, Red, Bis
        ''' and Spe. The B group puts its letter straight after L14, as in L14BRed.
        ''' </summary>
        Public ReadOnly Property L14Punto4CU_V1Column() As DataColumn
            Get
                Return dcL14Punto4CU_V1
            End Get
        End Property

        Public ReadOnly Property L14AltriDatiColumn() As DataColumn
            Get
                Return dcL14AltriDati
            End Get
        End Property

        Public ReadOnly Property L14RedColumn() As DataColumn
            Get
                Return dcL14Red
            End Get
        End Property

        Public ReadOnly Property L14BisColumn() As DataColumn
            Get
                Return dcL14Bis
            End Get
        End Property

        Public ReadOnly Property L14SpeColumn() As DataColumn
            Get
                Return dcL14Spe
            End Get
        End Property

        Public ReadOnly Property L14BPunto4CU_V1Column() As DataColumn
            Get
                Return dcL14BPunto4CU_V1
            End Get
        End Property

        Public ReadOnly Property L14BAltriDatiColumn() As DataColumn
            Get
                Return dcL14BAltriDati
            End Get
        End Property

        Public ReadOnly Property L14BRedColumn() As DataColumn
            Get
                Return dcL14BRed
            End Get
        End Property

        Public ReadOnly Property L14BBisColumn() As DataColumn
            Get
                Return dcL14BBis
            End Get
        End Property

        Public ReadOnly Property L14BSpeColumn() As DataColumn
            Get
                Return dcL14BSpe
            End Get
        End Property

        ''' <summary>
        ''' This opens four groups of ten columns: the plain L15 group, then B, C and D. The members
        ''' are Punto4CU_M, Punto4CU_M2, Punto4CU_O, AltriComp, the SoggPrev column, the CalcL15
        ''' column, AltriDati, Red, RedBis and Spe.
        ''' </summary>
        Public ReadOnly Property L15Punto4CU_MColumn() As DataColumn
            Get
                Return dcL15Punto4CU_M
            End Get
        End Property

        Public ReadOnly Property L15Punto4CU_M2Column() As DataColumn
            Get
                Return dcL15Punto4CU_M2
            End Get
        End Property

        Public ReadOnly Property L15Punto4CU_OColumn() As DataColumn
            Get
                Return dcL15Punto4CU_O
            End Get
        End Property

        Public ReadOnly Property L15AltriCompColumn() As DataColumn
            Get
                Return dcL15AltriComp
            End Get
        End Property

        ''' <summary>
        ''' The names in the L15 groups follow no single rule for the letter. It comes after L15 in
        ''' most names, at the end in SoggPrevB, SoggPrevC and SoggPrevD, and inside CalcL15BRed.
        ''' Names for one group cannot all be built by adding the letter in one place.
        ''' </summary>
        Public ReadOnly Property SoggPrevColumn() As DataColumn
            Get
                Return dcSoggPrev
            End Get
        End Property

        ''' <summary>
        ''' The plain group uses CalcL15Red. The B group uses CalcL15BRed, with the letter between
        ''' L15 and Red rather than at the front or the end.
        ''' </summary>
        Public ReadOnly Property CalcL15RedColumn() As DataColumn
            Get
                Return dcCalcL15Red
            End Get
        End Property

        Public ReadOnly Property L15AltriDatiColumn() As DataColumn
            Get
                Return dcL15AltriDati
            End Get
        End Property

        Public ReadOnly Property L15RedColumn() As DataColumn
            Get
                Return dcL15Red
            End Get
        End Property

        Public ReadOnly Property L15RedBisColumn() As DataColumn
            Get
                Return dcL15RedBis
            End Get
        End Property

        Public ReadOnly Property L15SpeColumn() As DataColumn
            Get
                Return dcL15Spe
            End Get
        End Property

        Public ReadOnly Property L15BPunto4CU_MColumn() As DataColumn
            Get
                Return dcL15BPunto4CU_M
            End Get
        End Property

        Public ReadOnly Property L15BPunto4CU_M2Column() As DataColumn
            Get
                Return dcL15BPunto4CU_M2
            End Get
        End Property

        Public ReadOnly Property L15BPunto4CU_OColumn() As DataColumn
            Get
                Return dcL15BPunto4CU_O
            End Get
        End Property

        Public ReadOnly Property L15BAltriCompColumn() As DataColumn
            Get
                Return dcL15BAltriComp
            End Get
        End Property

        Public ReadOnly Property SoggPrevBColumn() As DataColumn
            Get
                Return dcSoggPrevB
            End Get
        End Property

        Public ReadOnly Property CalcL15BRedColumn() As DataColumn
            Get
                Return dcCalcL15BRed
            End Get
        End Property

        Public ReadOnly Property L15BAltriDatiColumn() As DataColumn
            Get
                Return dcL15BAltriDati
            End Get
        End Property

        Public ReadOnly Property L15BRedColumn() As DataColumn
            Get
                Return dcL15BRed
            End Get
        End Property

        Public ReadOnly Property L15BRedBisColumn() As DataColumn
            Get
                Return dcL15BRedBis
            End Get
        End Property

        Public ReadOnly Property L15BSpeColumn() As DataColumn
            Get
                Return dcL15BSpe
            End Get
        End Property

        Public ReadOnly Property L15CPunto4CU_MColumn() As DataColumn
            Get
                Return dcL15CPunto4CU_M
            End Get
        End Property

        Public ReadOnly Property L15CPunto4CU_M2Column() As DataColumn
            Get
                Return dcL15CPunto4CU_M2
            End Get
        End Property

        Public ReadOnly Property L15CPunto4CU_OColumn() As DataColumn
            Get
                Return dcL15CPunto4CU_O
            End Get
        End Property

        Public ReadOnly Property L15CAltriCompColumn() As DataColumn
            Get
                Return dcL15CAltriComp
            End Get
        End Property

        Public ReadOnly Property SoggPrevCColumn() As DataColumn
            Get
                Return dcSoggPrevC
            End Get
        End Property

        Public ReadOnly Property CalcL15CRedColumn() As DataColumn
            Get
                Return dcCalcL15CRed
            End Get
        End Property

        Public ReadOnly Property L15CAltriDatiColumn() As DataColumn
            Get
                Return dcL15CAltriDati
            End Get
        End Property

        Public ReadOnly Property L15CRedColumn() As DataColumn
            Get
                Return dcL15CRed
            End Get
        End Property

        Public ReadOnly Property L15CRedBisColumn() As DataColumn
            Get
                Return dcL15CRedBis
            End Get
        End Property

        Public ReadOnly Property L15CSpeColumn() As DataColumn
            Get
                Return dcL15CSpe
            End Get
        End Property

        ''' <summary>
        ''' The L15D group closes the run. The four groups give 40 column properties, from
        ''' L15Punto4CU_M to L15DSpe.
        ''' </summary>
        Public ReadOnly Property L15DPunto4CU_MColumn() As DataColumn
            Get
                Return dcL15DPunto4CU_M
            End Get
        End Property

        Public ReadOnly Property L15DPunto4CU_M2Column() As DataColumn
            Get
                Return dcL15DPunto4CU_M2
            End Get
        End Property

        Public ReadOnly Property L15DPunto4CU_OColumn() As DataColumn
            Get
                Return dcL15DPunto4CU_O
            End Get
        End Property

        Public ReadOnly Property L15DAltriCompColumn() As DataColumn
            Get
                Return dcL15DAltriComp
            End Get
        End Property

        Public ReadOnly Property SoggPrevDColumn() As DataColumn
            Get
                Return dcSoggPrevD
            End Get
        End Property

        Public ReadOnly Property CalcL15DRedColumn() As DataColumn
            Get
                Return dcCalcL15DRed
            End Get
        End Property

        Public ReadOnly Property L15DAltriDatiColumn() As DataColumn
            Get
                Return dcL15DAltriDati
            End Get
        End Property

        Public ReadOnly Property L15DRedColumn() As DataColumn
            Get
                Return dcL15DRed
            End Get
        End Property

        Public ReadOnly Property L15DRedBisColumn() As DataColumn
            Get
                Return dcL15DRedBis
            End Get
        End Property

        Public ReadOnly Property L15DSpeColumn() As DataColumn
            Get
                Return dcL15DSpe
            End Get
        End Property

        ''' <summary>
        ''' L16 and L16B each have six columns: Punto4CU_M1, Punto4CU_O1, AltriDati, Red, RedBis and
        ''' Spe. Their Punto4CU suffixes end in 1, where the L15 groups use M, M2 and O.
        ''' </summary>
        Public ReadOnly Property L16Punto4CU_M1Column() As DataColumn
            Get
                Return dcL16Punto4CU_M1
            End Get
        End Property

        Public ReadOnly Property L16Punto4CU_O1Column() As DataColumn
            Get
                Return dcL16Punto4CU_O1
            End Get
        End Property

        Public ReadOnly Property L16AltriDatiColumn() As DataColumn
            Get
                Return dcL16AltriDati
            End Get
        End Property

        Public ReadOnly Property L16RedColumn() As DataColumn
            Get
                Return dcL16Red
            End Get
        End Property

        Public ReadOnly Property L16RedBisColumn() As DataColumn
            Get
                Return dcL16RedBis
            End Get
        End Property

        Public ReadOnly Property L16SpeColumn() As DataColumn
            Get
                Return dcL16Spe
            End Get
        End Property

        Public ReadOnly Property L16BPunto4CU_M1Column() As DataColumn
            Get
                Return dcL16BPunto4CU_M1
            End Get
        End Property

        Public ReadOnly Property L16BPunto4CU_O1Column() As DataColumn
            Get
                Return dcL16BPunto4CU_O1
            End Get
        End Property

        Public ReadOnly Property L16BAltriDatiColumn() As DataColumn
            Get
                Return dcL16BAltriDati
            End Get
        End Property

        Public ReadOnly Property L16BRedColumn() As DataColumn
            Get
                Return dcL16BRed
            End Get
        End Property

        Public ReadOnly Property L16BRedBisColumn() As DataColumn
            Get
                Return dcL16BRedBis
            End Get
        End Property

        Public ReadOnly Property L16BSpeColumn() As DataColumn
            Get
                Return dcL16BSpe
            End Get
        End Property

        ''' <summary>
        ''' L17 and L18 each have a Red and a Spe column, while L19 has only Red. Code that loops
        ''' over these sections expecting a Spe column for each will not find L19Spe.
        ''' </summary>
        Public ReadOnly Property L17RedColumn() As DataColumn
            Get
                Return dcL17Red
            End Get
        End Property

        Public ReadOnly Property L17SpeColumn() As DataColumn
            Get
                Return dcL17Spe
            End Get
        End Property

        Public ReadOnly Property L18RedColumn() As DataColumn
            Get
                Return dcL18Red
            End Get
        End Property

        Public ReadOnly Property L18SpeColumn() As DataColumn
            Get
                Return dcL18Spe
            End Get
        End Property

        Public ReadOnly Property L19RedColumn() As DataColumn
            Get
                Return dcL19Red
            End Get
        End Property

        ''' <summary>
        ''' L20 and L33 share a layout. Each has a CURitenute column, then AltreRit, then a third
        ''' column: L20Red in one section and the plain L33 in the other.
        ''' </summary>
        Public ReadOnly Property L20CURitenuteColumn() As DataColumn
            Get
                Return dcL20CURitenute
            End Get
        End Property

        Public ReadOnly Property L20AltreRitColumn() As DataColumn
            Get
                Return dcL20AltreRit
            End Get
        End Property

        Public ReadOnly Property L20RedColumn() As DataColumn
            Get
                Return dcL20Red
            End Get
        End Property

        Public ReadOnly Property Calc_L_IIBColumn() As DataColumn
            Get
                Return dcCalc_L_IIB
            End Get
        End Property

        Public ReadOnly Property L21RedColumn() As DataColumn
            Get
                Return dcL21Red
            End Get
        End Property

        ''' <summary>
        ''' Campione appears in L21RedCampione, QuotaCampione and TotRedCampione. These three
        ''' columns are spread over the list rather than kept together.
        ''' </summary>
        Public ReadOnly Property L21RedCampioneColumn() As DataColumn
            Get
                Return dcL21RedCampione
            End Get
        End Property

        Public ReadOnly Property L22RedColumn() As DataColumn
            Get
                Return dcL22Red
            End Get
        End Property

        Public ReadOnly Property L22SpeColumn() As DataColumn
            Get
                Return dcL22Spe
            End Get
        End Property

        Public ReadOnly Property L23RedColumn() As DataColumn
            Get
                Return dcL23Red
            End Get
        End Property

        Public ReadOnly Property L23SpeColumn() As DataColumn
            Get
                Return dcL23Spe
            End Get
        End Property

        ''' <summary>
        ''' L24 has two columns here, L24Redc1 and L24Redc3. Its c2 and c4 columns sit after the
        ''' Sys_ properties at the end, so a change to the L24 section has to cover both places.
        ''' </summary>
        Public ReadOnly Property L24Redc1Column() As DataColumn
            Get
                Return dcL24Redc1
            End Get
        End Property

        Public ReadOnly Property L24Redc3Column() As DataColumn
            Get
                Return dcL24Redc3
            End Get
        End Property

        Public ReadOnly Property QuotaCampioneColumn() As DataColumn
            Get
                Return dcQuotaCampione
            End Get
        End Property

        Public ReadOnly Property Calc_L_IIIColumn() As DataColumn
            Get
                Return dcCalc_L_III
            End Get
        End Property

        ''' <summary>
        ''' L25 and L25B each have four columns. The value column has no suffix, plain L25 or L25B,
        ''' and comes after Punto4CU_B and AltriDati and before Bis.
        ''' </summary>
        Public ReadOnly Property L25Punto4CU_BColumn() As DataColumn
            Get
                Return dcL25Punto4CU_B
            End Get
        End Property

        Public ReadOnly Property L25AltriDatiColumn() As DataColumn
            Get
                Return dcL25AltriDati
            End Get
        End Property

        Public ReadOnly Property L25Column() As DataColumn
            Get
                Return dcL25
            End Get
        End Property

        Public ReadOnly Property L25BisColumn() As DataColumn
            Get
                Return dcL25Bis
            End Get
        End Property

        Public ReadOnly Property L25BPunto4CU_BColumn() As DataColumn
            Get
                Return dcL25BPunto4CU_B
            End Get
        End Property

        Public ReadOnly Property L25BAltriDatiColumn() As DataColumn
            Get
                Return dcL25BAltriDati
            End Get
        End Property

        Public ReadOnly Property L25BColumn() As DataColumn
            Get
                Return dcL25B
            End Get
        End Property

        Public ReadOnly Property L25BBisColumn() As DataColumn
            Get
                Return dcL25BBis
            End Get
        End Property

        ''' <summary>
        ''' This opens four groups of four columns: L26, then B, C and D. Each group has the
        ''' _SoggPrev column, AltriDati, TipoComp, then the bare value column such as L26 or L26B.
        ''' The letter always follows L26, even before the underscore.
        ''' </summary>
        Public ReadOnly Property L26_SoggPrevColumn() As DataColumn
            Get
                Return dcL26_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L26AltriDatiColumn() As DataColumn
            Get
                Return dcL26AltriDati
            End Get
        End Property

        Public ReadOnly Property L26TipoCompColumn() As DataColumn
            Get
                Return dcL26TipoComp
            End Get
        End Property

        Public ReadOnly Property L26Column() As DataColumn
            Get
                Return dcL26
            End Get
        End Property

        Public ReadOnly Property L26B_SoggPrevColumn() As DataColumn
            Get
                Return dcL26B_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L26BAltriDatiColumn() As DataColumn
            Get
                Return dcL26BAltriDati
            End Get
        End Property

        Public ReadOnly Property L26BTipoCompColumn() As DataColumn
            Get
                Return dcL26BTipoComp
            End Get
        End Property

        Public ReadOnly Property L26BColumn() As DataColumn
            Get
                Return dcL26B
            End Get
        End Property

        Public ReadOnly Property L26C_SoggPrevColumn() As DataColumn
            Get
                Return dcL26C_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L26CAltriDatiColumn() As DataColumn
            Get
                Return dcL26CAltriDati
            End Get
        End Property

        Public ReadOnly Property L26CTipoCompColumn() As DataColumn
            Get
                Return dcL26CTipoComp
            End Get
        End Property

        Public ReadOnly Property L26CColumn() As DataColumn
            Get
                Return dcL26C
            End Get
        End Property

        Public ReadOnly Property L26D_SoggPrevColumn() As DataColumn
            Get
                Return dcL26D_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L26DAltriDatiColumn() As DataColumn
            Get
                Return dcL26DAltriDati
            End Get
        End Property

        Public ReadOnly Property L26DTipoCompColumn() As DataColumn
            Get
                Return dcL26DTipoComp
            End Get
        End Property

        Public ReadOnly Property L26DColumn() As DataColumn
            Get
                Return dcL26D
            End Get
        End Property

        ''' <summary>
        ''' L26_ReddCassPrev and ReddAltreCasse follow the four L26 groups but belong to none of
        ''' them. They have no B, C or D variants.
        ''' </summary>
        Public ReadOnly Property L26_ReddCassPrevColumn() As DataColumn
            Get
                Return dcL26_ReddCassPrev
            End Get
        End Property

        Public ReadOnly Property ReddAltreCasseColumn() As DataColumn
            Get
                Return dcReddAltreCasse
            End Get
        End Property

        ''' <summary>
        ''' L27 and L27B each have seven columns: Punto4CU_C, Punto4CU_D, _SoggPrev, AltriDati, the
        ''' CalcL27 column, the bare value column and Bis.
        ''' </summary>
        Public ReadOnly Property L27Punto4CU_CColumn() As DataColumn
            Get
                Return dcL27Punto4CU_C
            End Get
        End Property

        Public ReadOnly Property L27Punto4CU_DColumn() As DataColumn
            Get
                Return dcL27Punto4CU_D
            End Get
        End Property

        Public ReadOnly Property L27_SoggPrevColumn() As DataColumn
            Get
                Return dcL27_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L27AltriDatiColumn() As DataColumn
            Get
                Return dcL27AltriDati
            End Get
        End Property

        Public ReadOnly Property CalcL27Column() As DataColumn
            Get
                Return dcCalcL27
            End Get
        End Property

        Public ReadOnly Property L27Column() As DataColumn
            Get
                Return dcL27
            End Get
        End Property

        Public ReadOnly Property L27BisColumn() As DataColumn
            Get
                Return dcL27Bis
            End Get
        End Property

        Public ReadOnly Property L27BPunto4CU_CColumn() As DataColumn
            Get
                Return dcL27BPunto4CU_C
            End Get
        End Property

        Public ReadOnly Property L27BPunto4CU_DColumn() As DataColumn
            Get
                Return dcL27BPunto4CU_D
            End Get
        End Property

        Public ReadOnly Property L27B_SoggPrevColumn() As DataColumn
            Get
                Return dcL27B_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L27BAltriDatiColumn() As DataColumn
            Get
                Return dcL27BAltriDati
            End Get
        End Property

        ''' <summary>
        ''' In the B group the Calc column puts its letter at the end, CalcL27B, while the other
        ''' names put it straight after L27, as in L27BAltriDati. The two groups cannot be matched
        ''' by one name pattern.
        ''' </summary>
        Public ReadOnly Property CalcL27BColumn() As DataColumn
            Get
                Return dcCalcL27B
            End Get
        End Property

        Public ReadOnly Property L27BColumn() As DataColumn
            Get
                Return dcL27B
            End Get
        End Property

        Public ReadOnly Property L27BBisColumn() As DataColumn
            Get
                Return dcL27BBis
            End Get
        End Property

        ''' <summary>
        ''' L28 and L29 both list a Camp column before the plain one: L28SportProCamp before
        ''' L28SportPro, and L29SportDilCamp before L29SportDil. L29 also starts with a _SoggPrev
        ''' column that L28 does not have.
        ''' </summary>
        Public ReadOnly Property L28SportProCampColumn() As DataColumn
            Get
                Return dcL28SportProCamp
            End Get
        End Property

        Public ReadOnly Property L28SportProColumn() As DataColumn
            Get
                Return dcL28SportPro
            End Get
        End Property

        Public ReadOnly Property L29_SoggPrevColumn() As DataColumn
            Get
                Return dcL29_SoggPrev
            End Get
        End Property

        Public ReadOnly Property L29SportDilCampColumn() As DataColumn
            Get
                Return dcL29SportDilCamp
            End Get
        End Property

        Public ReadOnly Property L29SportDilColumn() As DataColumn
            Get
                Return dcL29SportDil
            End Get
        End Property

        Public ReadOnly Property L30Column() As DataColumn
            Get
                Return dcL30
            End Get
        End Property

        ''' <summary>
        ''' L31 has five columns with the plain L31 last, after L31_Eta, L31Ded1, L31Ded1_40 and
        ''' L31Ded2. L31Ded1 and L31Ded1_40 share a prefix, so a match on L31Ded1 returns both.
        ''' </summary>
        Public ReadOnly Property L31_EtaColumn() As DataColumn
            Get
                Return dcL31_Eta
            End Get
        End Property

        Public ReadOnly Property L31Ded1Column() As DataColumn
            Get
                Return dcL31Ded1
            End Get
        End Property

        Public ReadOnly Property L31Ded1_40Column() As DataColumn
            Get
                Return dcL31Ded1_40
            End Get
        End Property

        Public ReadOnly Property L31Ded2Column() As DataColumn
            Get
                Return dcL31Ded2
            End Get
        End Property

        Public ReadOnly Property L31Column() As DataColumn
            Get
                Return dcL31
            End Get
        End Property

        Public ReadOnly Property L32Column() As DataColumn
            Get
                Return dcL32
            End Get
        End Property

        Public ReadOnly Property L33CURitenuteColumn() As DataColumn
            Get
                Return dcL33CURitenute
            End Get
        End Property

        Public ReadOnly Property L33AltreRitColumn() As DataColumn
            Get
                Return dcL33AltreRit
            End Get
        End Property

        Public ReadOnly Property L33Column() As DataColumn
            Get
                Return dcL33
            End Get
        End Property

        ''' <summary>
        ''' L34 has c1, c2 and c3 and no c4, unlike L24, whose c columns go up to c4.
        ''' </summary>
        Public ReadOnly Property L34c1Column() As DataColumn
            Get
                Return dcL34c1
            End Get
        End Property

        Public ReadOnly Property L34c2Column() As DataColumn
            Get
                Return dcL34c2
            End Get
        End Property

        Public ReadOnly Property L34c3Column() As DataColumn
            Get
                Return dcL34c3
            End Get
        End Property

        Public ReadOnly Property TotRedCampioneColumn() As DataColumn
            Get
                Return dcTotRedCampione
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third and last key value in FindByKey, where it is passed as a String.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not one of FindByKey's values. Looking a row up by it means a Select
        ''' with a filter, or a loop over Item.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is not part of FindByKey either. Rows that share a Sys_NumDic value are told
        ''' apart only by the three key columns.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' L24c2 and L24c4 sit here, after the Sys_ properties, instead of beside L24Redc1 and
        ''' L24Redc3. Any change to the L24 section must also look here.
        ''' </summary>
        Public ReadOnly Property L24c2Column() As DataColumn
            Get
                Return dcL24c2
            End Get
        End Property

        Public ReadOnly Property L24c4Column() As DataColumn
            Get
                Return dcL24c4
            End Get
        End Property


        ''' <summary>
        ''' Rows.Count counts rows in every state. A row marked Deleted stays in the collection
        ''' until AcceptChanges, so this is not the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' For example, with three rows loaded and one of them Deleted, this still returns
                ' 3. After AcceptChanges it returns 2, because the deleted row then leaves Rows.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and any other value makes the collection throw. The
        ''' cast holds because NewRowFromBuilder makes every row of this table a _740_642Row. The
        ''' returned row may be marked Deleted, in which case reading its fields throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_642Row
            Get
                ' The order of the index follows Rows, so Item(i) is the same row that the
                ' enumerator yields on its step i + 1. Both views see rows in the order they were
                ' added.
                Return CType(MyBase.Rows(index), _740_642Row)
            End Get
        End Property

        ''' <summary>
        ''' The copy has this table's schema but none of its rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast assumes the base Clone builds an instance of this same class, and it throws
            ' InvalidCastException if it does not.
            Dim resp As _740_642DataTable = CType(MyBase.Clone(), _740_642DataTable)
            ' The copy has its own dc fields, separate from this table's. InitVars runs on the
            ' copy before it is returned, so its column properties serve its own accessors.
            resp.InitVars()
            ' Callers receive the copy typed as DataTable. They must cast it back to
            ' _740_642DataTable to reach Item, FindByKey and the column properties.
            Return resp
        End Function

        ''' <summary>
        ''' The new row is detached. It carries the schema and default values, but it is not in
        ''' Rows, is not counted, and FindByKey cannot see it until Add_740_642Row is called.
        ''' </summary>
        Public Function New_740_642Row() As _740_642Row
            ' MyBase.NewRow goes through NewRowFromBuilder, which is why this cast holds. The row
            ' stays tied to this table, so adding it to a different table's Rows throws
            ' ArgumentException.
            Return CType(MyBase.NewRow(), _740_642Row)
        End Function

        ''' <summary>
        ''' The row must belong to this table. Passing Nothing, or a row from another table or one
        ''' already detached, makes Rows.Remove throw before anything changes.
        ''' </summary>
        Public Sub Remove_740_642Row(ByVal row As _740_642Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. GetChanges will not report it, and a data adapter update will not delete it
            ' from the store. Call the row's Delete when the removal must be saved. After this
            ' call the row is detached.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add appends at the end, so the new row is visible at once. For example, with three
        ''' rows, after this call Count is 4 and Item(3) is the new row, in state Added until
        ''' AcceptChanges.
        ''' </summary>
        Public Sub Add_740_642Row(ByVal row As _740_642Row)
            ' Adding checks the table's constraints. Rows.Add throws and leaves the row out if the
            ' row already belongs to a table, holds a null where the column disallows it, or
            ' repeats a primary key.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' This walks the same rows as Item, including those marked Deleted, typed as Object.
        ''' Adding or removing rows during the loop makes the next step throw
        ''' InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Because the same Rows collection backs Item, a caller that needs to delete rows
            ' while walking them can loop over Item by index from Count - 1 down to 0. That
            ' changes nothing mid-enumeration.
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row the table creates, whether through NewRow, loading or
        ''' merging. It is what makes the casts in Item, New_740_642Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' ADO.NET calls this once per row, so the _740_642Row constructor runs for every row
            ' created, loaded or merged. Work added to that constructor is paid on each load.
            Return New _740_642Row(builder)
        End Function

        ''' <summary>
        ''' This tells ADO.NET which class to use when it builds arrays of this table's rows, as
        ''' Select does. It must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Because of this, the array that Select returns is a _740_642Row array at run time,
            ' even though it is declared as DataRow(). CType can convert the whole array in one
            ' step instead of casting each element.
            Return GetType(_740_642Row)
        End Function

        ''' <summary>
        ''' The table's primary key must be exactly ChiavePadre, ChiaveCustom and Sys_NumArc, in
        ''' that order. With no primary key Rows.Find throws MissingPrimaryKeyException, and with a
        ''' different number of key columns it throws ArgumentException. When no row matches, Find
        ''' returns Nothing and the cast passes Nothing through, so callers must test the result.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_642Row
            ' For example, FindByKey("A", "B", "1") builds the array {"A", "B", "1"} and returns
            ' the row whose ChiavePadre is A, ChiaveCustom is B and Sys_NumArc is 1. String
            ' matching follows the table's CaseSensitive setting, so with it off, "a" finds the
            ' same row.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_642Row)
        End Function

    End Class


    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_642Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend keeps row creation inside this assembly. In the shown code it happens only in
        ''' NewRowFromBuilder, where the builder already ties the row to its table, so Table is set
        ''' by the time MyBase.New returns.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New has to come first, and only once it returns does MyBase.Table hold the
            ' table that the next line casts. dt740_642 is set here once and later reads use it,
            ' so the row keeps that table's column objects even after it is removed and detached.
            MyBase.New(rb)
            ' This cast succeeds only when the builder comes from a _740_642DataTable and throws
            ' for any other table type.
            dt740_642 = CType(MyBase.Table, _740_642DataTable)
        End Sub

        ''' <summary>
        ''' A row marked Deleted throws in the getter. It also throws in the setter, because the
        ''' setter reads MyBase.Item for the current value before SetField is reached. If FLAGColumn
        ''' returns Nothing, MyBase.Item throws before GetFieldString or SetField runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column object picks the value, and its name is passed along separately.
                ' Turning DBNull into a String is left to GetFieldString, because this accessor
                ' adds no null handling of its own.
                Return MyBase.GetFieldString(MyBase.Item(dt740_642.FLAGColumn), dt740_642.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current value travels along with the new one. Whether and how the field
                ' changes is decided by SetField, not here.
                MyBase.SetField(Of String)(MyBase.Item(dt740_642.FLAGColumn), value, dt740_642.FLAGColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

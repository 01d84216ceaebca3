Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_073
    Inherits DataSetBase
    
    Partial Public Class _740_073DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn object itself, not a row value. Pass it
        ''' to a row's indexer, as in row(table.FLAGColumn), to reach the field without a lookup by
        ''' name. Code written this way keeps working if the column's ColumnName changes.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Every call returns the same field, so all callers share one column object.
                ' Changing its Caption, DefaultValue or AllowDBNull changes it for the whole table
                ' and every row in it.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn belongs to exactly one DataTable. If you index a row of another table with
        ''' a column from this one, ADO.NET raises an ArgumentException. That holds even for another
        ''' _740_073DataTable instance, so always take the column from the row's own table.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' DatVar and OraVar here are columns of the table itself, apart from the per-slot
                ' DatVarAna, OraVarAna, DatVarCar and OraVarCar columns. The getters read
                ' different fields, so a write to a slot's pair leaves these two as they were, and
                ' a write here changes no slot.
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' OraVar is held in its own field, dcOraVar, apart from dcDatVar. Code that records a
        ''' change must write both columns in the row, because writing DatVar alone leaves the
        ''' previous OraVar value beside the new DatVar value.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FlagEdit and FLAG are different fields. Visual Basic ignores case in identifiers, so a
        ''' caller that types FlagColumn still binds to FLAGColumn and not to this property. Only
        ''' the Edit part of the name selects FlagEdit.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are three separate DataColumn fields
        ''' of the same type. Picking the wrong property still compiles, and it then reads or writes
        ''' the wrong field with no error at run time either.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        ''' <summary>
        ''' ChiaveCustomColumn and ChiavePadreCustomColumn differ only by Padre in the middle of the
        ''' name. Check the full name before indexing a row with either one.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' These properties are ReadOnly. Callers can reach and adjust the columns, but they cannot
        ''' swap in a different DataColumn under the same property.
        ''' </summary>
        Public ReadOnly Property Calc_IfColumn() As System.Data.DataColumn
            Get
                ' Option Strict Off at the top of the file lets a value read with
                ' row(table.Calc_IfColumn), typed Object, be assigned to a typed variable with no
                ' cast. If the stored value cannot convert, the failure is an InvalidCastException
                ' at run time, not a compile error.
                Return Me.dcCalc_If
            End Get
        End Property
        
        ''' <summary>
        ''' CodifNew is the last column before the figures that start at RedImp. None of the columns
        ''' from FLAG through CodifNew has a Tot-prefixed property in this class, so loops that pair
        ''' return-level columns with Tot columns begin at RedImp.
        ''' </summary>
        Public ReadOnly Property CodifNewColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodifNew
            End Get
        End Property
        
        ''' <summary>
        ''' From here to TotRedEffettCPB_Ires the columns hold figures for the return as a whole.
        ''' The partners' shares of those figures are in the N1 to N5 blocks.
        ''' </summary>
        Public ReadOnly Property RedImpColumn() As System.Data.DataColumn
            Get
                ' RedImp's _Ires twin, RedImp_Ires, is returned further down, after
                ' RedEffettCPB_Ires, and not next to this property. Code that walks the properties
                ' in order meets the two forms far apart and must pair them by name.
                Return Me.dcRedImp
            End Get
        End Property
        
        Public ReadOnly Property RitenuteColumn() As System.Data.DataColumn
            Get
                ' No Tot or slot property in this class carries the stem Ritenute. Deriving a
                ' related column by adding Tot or an N1_ to N5_ prefix to this name finds nothing.
                Return Me.dcRitenute
            End Get
        End Property
        
        Public ReadOnly Property CredDivColumn() As System.Data.DataColumn
            Get
                ' CredDiv likewise has no Tot or slot property with the same stem. Its name shares
                ' only the letters Cre with CreLim, TotQuoCre and UtiCreLim.
                Return Me.dcCredDiv
            End Get
        End Property
        
        ''' <summary>
        ''' A name filter on Cre matches CredDiv, CreLim, TotQuoCre, UtiCreLim and the slot QuoCre
        ''' and UtiCreLim columns together. A search by that fragment needs the whole name to single
        ''' out one column.
        ''' </summary>
        Public ReadOnly Property CreLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcCreLim
            End Get
        End Property
        
        Public ReadOnly Property EccImpColumn() As System.Data.DataColumn
            Get
                ' Like AccVers, ImpContrEst and RedEffettCPB_Ires, EccImp keeps its stem unchanged
                ' at the Tot and slot layers. Prefixing Tot gives TotEccImp and prefixing N1_
                ' gives N1_EccImp, with no Quo to insert.
                Return Me.dcEccImp
            End Get
        End Property
        
        Public ReadOnly Property AccVersColumn() As System.Data.DataColumn
            Get
                ' Worked example of positions: TotAccVers is the seventh property of the Tot block
                ' (TotQuoImp, TotReddEseZFU, TotQuoRit, TotQuoCre, UtiCreLim, TotEccImp,
                ' TotAccVers). N3_AccVers is the seventh money column of slot 3, so pairing by
                ' position and pairing by name agree here.
                Return Me.dcAccVers
            End Get
        End Property
        
        Public ReadOnly Property ImpContrEstColumn() As System.Data.DataColumn
            Get
                ' ImpContrEst ends the non-CPB figures. The five CPB properties after it run
                ' RedImpSostCPB, ImpSostCPB, RedEffettCPB, SogliaCPB and MaggAccCPB, which is the
                ' same order the Tot block and the slots use for their Quo forms.
                Return Me.dcImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' The CPB figures come in three layers: a return-wide column such as RedImpSostCPB, a Tot
        ''' column such as TotQuoRedImpSostCPB, and one per-slot column such as N1_QuoRedImpSostCPB.
        ''' A CPB figure added at one layer needs its match at the other two, or callers that walk
        ''' the layers together will find no column.
        ''' </summary>
        Public ReadOnly Property RedImpSostCPBColumn() As System.Data.DataColumn
            Get
                ' The Tot and slot names are built by putting Quo between the prefix and this
                ' stem: TotQuo + RedImpSostCPB, N2_Quo + RedImpSostCPB. ImpSostCPB, RedEffettCPB,
                ' SogliaCPB and MaggAccCPB follow the same rule, but RedEffettCPB_Ires does not
                ' take Quo.
                Return Me.dcRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property ImpSostCPBColumn() As System.Data.DataColumn
            Get
                ' ImpSostCPB is the tail of RedImpSostCPB, so a lookup by EndsWith("ImpSostCPB")
                ' or Contains matches both columns at each layer. Compare the whole name to tell
                ' them apart.
                Return Me.dcImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property RedEffettCPBColumn() As System.Data.DataColumn
            Get
                ' A Contains("RedEffettCPB") search returns four return-level and Tot names
                ' (RedEffettCPB, RedEffettCPB_Ires, TotQuoRedEffettCPB, TotRedEffettCPB_Ires) and
                ' two slot names, QuoRedEffettCPB and RedEffettCPB_Ires. Add a check on the _Ires
                ' suffix to split the plain figures from the _Ires ones.
                Return Me.dcRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property SogliaCPBColumn() As System.Data.DataColumn
            Get
                ' SogliaCPB is fourth of the five CPB columns, and TotQuoSogliaCPB and
                ' N1_QuoSogliaCPB sit fourth in their CPB runs too. An index from 1 to 5 therefore
                ' picks matching columns in all three layers.
                Return Me.dcSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property MaggAccCPBColumn() As System.Data.DataColumn
            Get
                ' MaggAccCPB contains Acc, so a name filter on that fragment returns it along with
                ' AccVers, TotAccVers and the slot AccVers columns.
                Return Me.dcMaggAccCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Both the CPB and the minimum-tax figures have a plain and an _Ires form (RedEffettCPB
        ''' and RedEffettCPB_Ires, RedMin and RedMin_Ires). Read and write each pair as two separate
        ''' columns, because filling one does not fill the other.
        ''' </summary>
        Public ReadOnly Property RedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                ' Prefixing this name directly gives its related columns, TotRedEffettCPB_Ires and
                ' N1_RedEffettCPB_Ires. The plain RedEffettCPB instead needs Quo inserted to reach
                ' TotQuoRedEffettCPB and N1_QuoRedEffettCPB.
                Return Me.dcRedEffettCPB_Ires
            End Get
        End Property
        
        Public ReadOnly Property RedImp_IresColumn() As System.Data.DataColumn
            Get
                ' No Tot or slot property here contains RedImp_Ires. The _Ires names at those
                ' layers are QuoImp_Ires, QuoMin_Ires and RedEffettCPB_Ires, so a related column
                ' cannot be reached by prefixing this name.
                Return Me.dcRedImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property RedMinColumn() As System.Data.DataColumn
            Get
                ' The names that contain Min at the Tot and slot layers are QuoMin and
                ' QuoMin_Ires. None of them contains RedMin, so RedMin has no counterpart that a
                ' plain Tot or slot prefix can reach.
                Return Me.dcRedMin
            End Get
        End Property
        
        Public ReadOnly Property RedMin_IresColumn() As System.Data.DataColumn
            Get
                ' Three return-level properties end in _Ires (RedEffettCPB_Ires, RedImp_Ires and
                ' this one), three Tot properties do, and three columns in a slot do. A suffix
                ' filter yields the same count at each layer even though the stems differ.
                Return Me.dcRedMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' PercTit is a single column for the whole return, with no Tot counterpart and no per-slot
        ''' counterpart.
        ''' </summary>
        Public ReadOnly Property PercTitColumn() As System.Data.DataColumn
            Get
                ' PercTit is the last return-level property before TotQuoImp. Code that walks the
                ' properties in order and switches layer when it sees a Tot name reaches the Tot
                ' block right after this one.
                Return Me.dcPercTit
            End Get
        End Property
        
        ''' <summary>
        ''' Each Tot column has a per-partner column in every slot, but the names do not line up by
        ''' one rule. TotQuoImp matches N1_QuoImp. TotEccImp, TotAccVers, TotACE, TotDiCuiNoUti,
        ''' TotImpContrEst and TotReddEseZFU drop the Quo in the slot name, as in N1_EccImp.
        ''' TotRedEffettCPB_Ires matches N1_RedEffettCPB_Ires. Code that builds one name from the
        ''' other by string rules must handle each of these forms.
        ''' </summary>
        Public ReadOnly Property TotQuoImpColumn() As System.Data.DataColumn
            Get
                ' TotQuoImp opens a block of 19 Tot-level properties that ends at
                ' TotRedEffettCPB_Ires. A slot's money columns from QuoImp to RedEffettCPB_Ires
                ' list their 19 matches in the same order, so the k-th Tot column pairs with the
                ' k-th money column of a slot.
                Return Me.dcTotQuoImp
            End Get
        End Property
        
        Public ReadOnly Property TotReddEseZFUColumn() As System.Data.DataColumn
            Get
                ' Second in the Tot block. Neither TotReddEseZFU nor the slot ReddEseZFU columns
                ' have a return-level property with the stem ReddEseZFU in this class.
                Return Me.dcTotReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property TotQuoRitColumn() As System.Data.DataColumn
            Get
                ' Worked example: TotQuoRit is third in the Tot block, and the slot QuoRit columns
                ' are third among the money columns. They sit at slot offset 27 + 3 = 30, after 5
                ' Ana and Car columns, 19 personal-detail columns, and Quota, QuotaPer and GGPer.
                Return Me.dcTotQuoRit
            End Get
        End Property
        
        Public ReadOnly Property TotQuoCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotQuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' This column has no Tot prefix, yet it sits among the Tot columns and pairs with
        ''' N1_UtiCreLim to N5_UtiCreLim. Searching for "Tot" alone will miss it.
        ''' </summary>
        Public ReadOnly Property UtiCreLimColumn() As System.Data.DataColumn
            Get
                ' By position UtiCreLim is fifth in the Tot block, so positional pairing reaches
                ' N1_UtiCreLim with no name rule. A name rule has to treat this column as its own
                ' case, because it has no Tot to strip.
                Return Me.dcUtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property TotEccImpColumn() As System.Data.DataColumn
            Get
                ' EccImp, AccVers, ImpContrEst and RedEffettCPB_Ires appear with the same stem at
                ' the return-level, Tot and slot layers. TotEccImp is sixth in the Tot block, and
                ' N1_EccImp is sixth among slot 1's money columns.
                Return Me.dcTotEccImp
            End Get
        End Property
        
        Public ReadOnly Property TotAccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotAccVers
            End Get
        End Property
        
        Public ReadOnly Property TotQuoImp_IresColumn() As System.Data.DataColumn
            Get
                ' TotQuoImp_Ires is the eighth Tot column and the first _Ires one. Its slot match
                ' N1_QuoImp_Ires is eighth among the money columns, at slot offset 27 + 8 = 35.
                Return Me.dcTotQuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotQuoMinColumn() As System.Data.DataColumn
            Get
                ' Ninth Tot column. Index 9 maps to the slot's QuoMin at offset 36, and index 10
                ' maps to QuoMin_Ires just below.
                Return Me.dcTotQuoMin
            End Get
        End Property
        
        Public ReadOnly Property TotQuoMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotQuoMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Its slot columns are named N1_DiCuiNoUti to N5_DiCuiNoUti, without the Tot prefix and
        ''' with no Quo added.
        ''' </summary>
        Public ReadOnly Property TotDiCuiNoUtiColumn() As System.Data.DataColumn
            Get
                ' Eleventh in the Tot block, so its slot match N1_DiCuiNoUti sits at slot offset
                ' 27 + 11 = 38.
                Return Me.dcTotDiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property TotACEColumn() As System.Data.DataColumn
            Get
                ' Visual Basic ignores case, so a caller who writes TotAceColumn binds to this
                ' property. String comparisons with default options do not ignore case, so a name
                ' assembled in a string as TotAce does not equal TotACE.
                Return Me.dcTotACE
            End Get
        End Property
        
        Public ReadOnly Property TotImpContrEstColumn() As System.Data.DataColumn
            Get
                ' Thirteenth and last of the non-CPB Tot columns. The six that follow form the CPB
                ' group: five Quo forms and then TotRedEffettCPB_Ires.
                Return Me.dcTotImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property TotQuoRedImpSostCPBColumn() As System.Data.DataColumn
            Get
                ' Position 14 in the Tot block. The slot's QuoRedImpSostCPB is at offset 27 + 14 =
                ' 41, the first of the last six slot columns.
                Return Me.dcTotQuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property TotQuoImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotQuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property TotQuoRedEffettCPBColumn() As System.Data.DataColumn
            Get
                ' Position 16. Its _Ires counterpart is not next to it but closes the block at
                ' position 19, after TotQuoSogliaCPB and TotQuoMaggAccCPB.
                Return Me.dcTotQuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property TotQuoSogliaCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotQuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property TotQuoMaggAccCPBColumn() As System.Data.DataColumn
            Get
                ' Position 18, the last Quo-form CPB total. Every Tot column from
                ' TotQuoRedImpSostCPB to this one carries CPB at the end of its name.
                Return Me.dcTotQuoMaggAccCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the other CPB totals, this name has no Quo, and its slot columns are named
        ''' N1_RedEffettCPB_Ires to N5_RedEffettCPB_Ires.
        ''' </summary>
        Public ReadOnly Property TotRedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                ' Position 19, the last Tot column. Its slot match RedEffettCPB_Ires is the 46th
                ' and final column of a slot as listed here.
                Return Me.dcTotRedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' This is the first of five partner slots, N1 to N5, which all list the same suffixes in
        ''' the same order. The table has columns for five partners only, so a sixth has nowhere to
        ''' go. A caller picking a slot by number has to map 1 to 5 onto the N1 to N5 properties
        ''' itself.
        ''' </summary>
        Public ReadOnly Property N1_CodAnaColumn() As System.Data.DataColumn
            Get
                ' A slot's 46 properties fall into four runs: 5 for CodAna and the Ana and Car Dat
                ' and Ora columns, 19 for personal details from CodFis to CapDom, 3 for Quota,
                ' QuotaPer and GGPer, and 19 money columns. A suffix keeps the same offset in each
                ' slot; CodFis, for example, is 6th.
                Return Me.dcN1_CodAna
            End Get
        End Property
        
        ''' <summary>
        ''' Four columns carry the Dat and Ora pair for both Ana and Car. Each slot has its own
        ''' four, so updating one slot's pair leaves the other slots unchanged.
        ''' </summary>
        Public ReadOnly Property N1_DatVarAnaColumn() As System.Data.DataColumn
            Get
                ' The Ana pair and the Car pair are independent fields. Writing DatVarAna and
                ' OraVarAna does not change DatVarCar or OraVarCar, so code that must refresh both
                ' pairs writes all four columns of the slot.
                Return Me.dcN1_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_DatVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_OraVarCar
            End Get
        End Property
        
        ''' <summary>
        ''' The columns from CodFis to CapDom hold the partner's personal details. Birth, residence
        ''' and domicile each have their own columns: a CodCom, Com and Pro group, with Ind and Cap
        ''' for residence and domicile as well. Copying residence into domicile is a separate write
        ''' for each column.
        ''' </summary>
        Public ReadOnly Property N1_CodFisColumn() As System.Data.DataColumn
            Get
                ' No property here looks up a slot by CodFis or CodAna. Finding which of N1 to N5
                ' holds a given value means reading that column from each slot in turn.
                Return Me.dcN1_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N1_CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N1_NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Nome
            End Get
        End Property
        
        Public ReadOnly Property N1_TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Telefono
            End Get
        End Property
        
        ''' <summary>
        ''' Birth's code column ends in one letter, CodComN, while its neighbours use three, ComNas
        ''' and ProNas. Residence and domicile split the same way (CodComR with ComRes, CodComD with
        ''' ComDom), so these names cannot be built from one shared suffix.
        ''' </summary>
        Public ReadOnly Property N1_CodComNColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N1_ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N1_ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ProNas
            End Get
        End Property
        
        ''' <summary>
        ''' DatNas is the only Dat column in the personal-detail run. Together with DatVarAna and
        ''' DatVarCar at the start of the slot, a filter on the Dat prefix returns three columns per
        ''' slot.
        ''' </summary>
        Public ReadOnly Property N1_DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N1_SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Sesso
            End Get
        End Property
        
        ''' <summary>
        ''' Residence starts here with five columns: CodComR, ComRes, ProRes, IndRes and CapRes.
        ''' Domicile repeats the five as CodComD, ComDom, ProDom, IndDom and CapDom, so offset k in
        ''' one group matches offset k in the other. Birth has only CodComN, ComNas and ProNas.
        ''' </summary>
        Public ReadOnly Property N1_CodComRColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N1_ComResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N1_ProResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N1_IndResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N1_CapResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CapRes
            End Get
        End Property
        
        ''' <summary>
        ''' For slot 1 the residence-to-domicile copy pairs CodComR with CodComD, ComRes with
        ''' ComDom, ProRes with ProDom, IndRes with IndDom and CapRes with CapDom. The columns are
        ''' independent, so the five writes can go in any order.
        ''' </summary>
        Public ReadOnly Property N1_CodComDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N1_ComDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N1_ProDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N1_IndDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N1_CapDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_CapDom
            End Get
        End Property
        
        ''' <summary>
        ''' None of the Tot columns above matches Quota, QuotaPer or GGPer. A loop that pairs every
        ''' slot column with a Tot column must skip these three, along with the personal-detail
        ''' columns before them.
        ''' </summary>
        Public ReadOnly Property N1_QuotaColumn() As System.Data.DataColumn
            Get
                ' Quota and QuotaPer start with Quo, like QuoImp, QuoRit and the other Quo money
                ' columns. A StartsWith("Quo") filter on slot suffixes picks them up too, so test
                ' for Quota before Quo.
                Return Me.dcN1_Quota
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N1_GGPerColumn() As System.Data.DataColumn
            Get
                ' GGPer is the 27th and last non-money column of the slot. The next property,
                ' QuoImp, is where positional pairing with the Tot block begins.
                Return Me.dcN1_GGPer
            End Get
        End Property
        
        ''' <summary>
        ''' The money columns of the slot start here. Each one, down to RedEffettCPB_Ires, has a Tot
        ''' counterpart among the columns above, following the name forms listed there.
        ''' </summary>
        Public ReadOnly Property N1_QuoImpColumn() As System.Data.DataColumn
            Get
                ' Worked example: money column k of a slot sits at slot offset 27 + k, so
                ' N2_QuoImp (k = 1) is 28th and N2_RedEffettCPB_Ires (k = 19) is 46th.
                Return Me.dcN1_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N1_ReddEseZFUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' N1_UtiCreLim is the fifth money column and matches UtiCreLim at position 5 of the Tot
        ''' block. The slot name is the Tot-block name with N1_ in front.
        ''' </summary>
        Public ReadOnly Property N1_UtiCreLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N1_EccImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N1_AccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N1_ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ACE
            End Get
        End Property
        
        Public ReadOnly Property N1_ImpContrEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoRedImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoRedEffettCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoSogliaCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMaggAccCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_QuoMaggAccCPB
            End Get
        End Property
        
        ''' <summary>
        ''' RedEffettCPB_Ires ends slot 1, and the N2 properties that follow start again at CodAna.
        ''' A loop over the properties in order crosses a slot boundary after each
        ''' RedEffettCPB_Ires.
        ''' </summary>
        Public ReadOnly Property N1_RedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_RedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Partner slot 2 repeats slot 1's suffixes in the same order. Any column added to or
        ''' removed from one slot belongs in all five, so that code treating the slots alike finds
        ''' the same columns in each.
        ''' </summary>
        Public ReadOnly Property N2_CodAnaColumn() As System.Data.DataColumn
            Get
                ' N2_CodAna comes 46 properties after N1_CodAna in this listing, and the same gap
                ' of 46 separates each slot-1 property from its slot-2 form.
                Return Me.dcN2_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_CodFisColumn() As System.Data.DataColumn
            Get
                ' Moving a partner from slot 1 to slot 2 means copying each of the 46 columns from
                ' the N1 property to the matching N2 property. Nothing in this class moves a
                ' slot's values in one step.
                Return Me.dcN2_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N2_CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N2_NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Nome
            End Get
        End Property
        
        Public ReadOnly Property N2_TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComNColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N2_ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N2_ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N2_DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N2_SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComRColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N2_ComResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N2_ProResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N2_IndResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CapResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N2_ComDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N2_ProDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N2_IndDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N2_CapDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaColumn() As System.Data.DataColumn
            Get
                ' N1_Quota to N5_Quota are five separate fields. These getters neither compare nor
                ' combine values across slots, so any check that spans the slots is left to the
                ' caller.
                Return Me.dcN2_Quota
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N2_GGPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImpColumn() As System.Data.DataColumn
            Get
                ' A money column of a new row holds DBNull.Value unless its DefaultValue says
                ' otherwise. With Option Strict Off, CDec on DBNull raises InvalidCastException,
                ' so code adding N1_QuoImp to N5_QuoImp tests IsNull on each field first.
                Return Me.dcN2_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N2_ReddEseZFUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N2_UtiCreLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N2_EccImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N2_AccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_DiCuiNoUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N2_ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ACE
            End Get
        End Property
        
        Public ReadOnly Property N2_ImpContrEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoRedImpSostCPBColumn() As System.Data.DataColumn
            Get
                ' The slot's CPB run, QuoRedImpSostCPB through RedEffettCPB_Ires, makes up its
                ' last six columns, offsets 41 to 46.
                Return Me.dcN2_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoRedEffettCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoSogliaCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMaggAccCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_QuoMaggAccCPB
            End Get
        End Property
        
        Public ReadOnly Property N2_RedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_RedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Partner slot 3 has the same layout as slots 1 and 2.
        ''' </summary>
        Public ReadOnly Property N3_CodAnaColumn() As System.Data.DataColumn
            Get
                ' Worked example: the slot-3 value of the third money item in row r is
                ' r(table.N3_QuoRitColumn), and its Tot-level figure is r(table.TotQuoRitColumn).
                ' Both are third in their money blocks.
                Return Me.dcN3_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_CodFisColumn() As System.Data.DataColumn
            Get
                ' N3_CodFis sits at slot offset 6, so counting from N1_CodAna it is property 2 ×
                ' 46 + 6 = 98.
                Return Me.dcN3_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N3_CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N3_NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Nome
            End Get
        End Property
        
        Public ReadOnly Property N3_TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComNColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N3_ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N3_ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N3_DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N3_SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComRColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N3_ComResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N3_ProResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N3_IndResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CapResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N3_ComDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N3_ProDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N3_IndDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N3_CapDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaColumn() As System.Data.DataColumn
            Get
                ' N3_Quota is at offset 25 in slot 3, because 5 Ana and Car columns and 19
                ' personal-detail columns come first.
                Return Me.dcN3_Quota
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N3_GGPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N3_ReddEseZFUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N3_UtiCreLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N3_EccImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N3_AccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' For each of the 18 Tot-prefixed names in the Tot block, removing the leading Tot and
        ''' adding the slot prefix gives the slot column. TotDiCuiNoUti gives N3_DiCuiNoUti and
        ''' TotQuoRit gives N3_QuoRit, while UtiCreLim has no Tot to remove and maps to
        ''' N3_UtiCreLim.
        ''' </summary>
        Public ReadOnly Property N3_DiCuiNoUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N3_ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ACE
            End Get
        End Property
        
        Public ReadOnly Property N3_ImpContrEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoRedImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoRedEffettCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoSogliaCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMaggAccCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_QuoMaggAccCPB
            End Get
        End Property
        
        Public ReadOnly Property N3_RedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                ' Last column of slot 3. N4_CodAna follows, so offset 46 in one slot is followed
                ' by offset 1 in the next.
                Return Me.dcN3_RedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Partner slot 4 has the same layout as slots 1 to 3.
        ''' </summary>
        Public ReadOnly Property N4_CodAnaColumn() As System.Data.DataColumn
            Get
                ' N4_CodAna is slot property 3 × 46 + 1 = 139 counted from N1_CodAna, and a loop
                ' over n from 1 to 5 selects this block for n = 4.
                Return Me.dcN4_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N4_CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N4_NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Nome
            End Get
        End Property
        
        Public ReadOnly Property N4_TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComNColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N4_ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N4_ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N4_DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N4_SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComRColumn() As System.Data.DataColumn
            Get
                ' N4_CodComR is at offset 15 in slot 4, and domicile's CodComD sits five places
                ' later at offset 20.
                Return Me.dcN4_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N4_ComResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N4_ProResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N4_IndResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CapResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N4_ComDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N4_ProDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N4_IndDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N4_CapDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaColumn() As System.Data.DataColumn
            Get
                ' N4_Quota at offset 25 and N4_QuotaPer at 26 are neither money columns nor
                ' personal details. Loops over either group skip them, along with GGPer.
                Return Me.dcN4_Quota
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N4_GGPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N4_ReddEseZFUColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N4_UtiCreLimColumn() As System.Data.DataColumn
            Get
                ' N4_UtiCreLim is the fifth money column, at offset 32 (27 + 5), and matches by
                ' position UtiCreLim, the fifth entry of the Tot block.
                Return Me.dcN4_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N4_EccImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N4_AccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_DiCuiNoUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N4_ACEColumn() As System.Data.DataColumn
            Get
                ' N4_ACE is the twelfth money column, at offset 39, and pairs by position with
                ' TotACE, the twelfth Tot column.
                Return Me.dcN4_ACE
            End Get
        End Property
        
        Public ReadOnly Property N4_ImpContrEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoRedImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImpSostCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoRedEffettCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoSogliaCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMaggAccCPBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_QuoMaggAccCPB
            End Get
        End Property
        
        Public ReadOnly Property N4_RedEffettCPB_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_RedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Partner slot 5 is the last slot, with the same layout as the others.
        ''' </summary>
        Public ReadOnly Property N5_CodAnaColumn() As System.Data.DataColumn
            Get
                ' N5_CodAna is slot property 4 × 46 + 1 = 185 counted from N1_CodAna. A loop over
                ' n from 1 to 5 lands here for n = 5, the highest value that maps to a property.
                Return Me.dcN5_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarCarColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_CodFisColumn() As System.Data.DataColumn
            Get
                ' N5_CodFis keeps offset 6 as in the earlier slots. Code that reads a partner's
                ' personal details by slot number changes only the N prefix between slots.
                Return Me.dcN5_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N5_CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N5_NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Nome
            End Get
        End Property
        
        Public ReadOnly Property N5_TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComNColumn() As System.Data.DataColumn
            Get
                ' As in the earlier slots, N5_CodComN uses the one-letter ending while N5_ComNas
                ' and N5_ProNas use Nas.
                Return Me.dcN5_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N5_ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N5_ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N5_DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N5_SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComRColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N5_ComResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N5_ProResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N5_IndResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CapResColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComDColumn() As System.Data.DataColumn
            Get
                ' N5_CodComD pairs with N5_CodComR for a residence-to-domicile copy in slot 5,
                ' just as in slot 1. The five writes name only N5 columns.
                Return Me.dcN5_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N5_ComDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N5_ProDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N5_IndDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N5_CapDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaColumn() As System.Data.DataColumn
            Get
                ' N5_Quota, N5_QuotaPer and N5_GGPer sit at offsets 25 to 27 here, as in the other
                ' slots, between the personal details and the money columns.
                Return Me.dcN5_Quota
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N5_GGPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImpColumn() As System.Data.DataColumn
            Get
                ' N5_QuoImp is the first money column of slot 5, at offset 28, and pairs by
                ' position with TotQuoImp, the first Tot column.
                Return Me.dcN5_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N5_ReddEseZFUColumn() As System.Data.DataColumn
            Get
                ' N5_ReddEseZFU is the second money column and matches TotReddEseZFU. No
                ' return-level property in this class uses the ReddEseZFU stem.
                Return Me.dcN5_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRitColumn() As System.Data.DataColumn
            Get
                ' N5_QuoRit, at offset 30, is the third money column of slot 5 and pairs with
                ' TotQuoRit. As elsewhere, its Quo stays in both names.
                Return Me.dcN5_QuoRit
            End Get
        End Property
        
    End Class
    
End Class

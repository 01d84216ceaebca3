Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

Partial Public Class ds740_111
    Inherits DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_111DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every accessor in this table returns the DataColumn object itself, not a copy. Changing
        ''' its properties, such as Caption, DefaultValue or AllowDBNull, therefore changes the
        ''' schema for every user of the table. Passing the returned column to a DataRow indexer
        ''' also skips the name lookup that a string key would need.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Returns the stored field unchanged. If dcFLAG has not been assigned, this
                ' returns Nothing. DataRow's indexer throws ArgumentNullException when given a
                ' Nothing column, so the error appears at the row access and not at this getter.
                Return dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' DatVar and OraVar are exposed as two separate columns, and neither getter combines them.
        ''' Code that orders or compares rows by them has to read both.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The field is read afresh on each call, so a caller that cached an earlier result
                ' keeps that object even if dcDatVar is later pointed at another column.
                Return dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' To sort rows by both values, a DataView.Sort string has to name the two columns, built
        ''' from DatVarColumn.ColumnName and OraVarColumn.ColumnName. With DatVar alone, rows that
        ''' share a DatVar value are not ordered by OraVar.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' row(OraVarColumn, DataRowVersion.Original) gives the value as of the last
                ' AcceptChanges. A row added since then has no Original version, and that read
                ' throws VersionNotFoundException.
                Return dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FLAG and FlagEdit are two distinct columns. Reading one does not tell you the value of
        ''' the other.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' DataTable raises ColumnChanging and ColumnChanged once per column written. A
                ' handler that filters on FlagEditColumn is therefore not triggered by writes to
                ' FLAG, and the reverse also holds.
                Return dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' Returning ChiavePadreDic, ChiavePadreCustom or ChiaveCustom does not by itself make any
        ''' of them a key. Uniqueness or relations depend on how the table is set up, not on these
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                ' If a caller renames the returned column through ColumnName, this getter still
                ' returns the same object. String lookups such as row("old name") stop finding it,
                ' so reading through the property avoids that mismatch.
                Return dcChiavePadreDic
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreCustom shares the ChiavePadre stem with ChiavePadreDic. A DataRelation or
        ''' constraint built on one of these columns still does not cover the other.
        ''' </summary>
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                ' A DataRelation created with this column holds the same object. A later change
                ' made through this getter, such as a new ColumnName, is therefore seen by that
                ' relation too.
                Return dcChiavePadreCustom
            End Get
        End Property
        
        ''' <summary>
        ''' ChiaveCustom is the 7th of the 33 section-level accessors that come before the N1 group.
        ''' It follows the two ChiavePadre accessors at 5 and 6.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' Rows.Find searches only through the table's PrimaryKey array, and returning this
                ' column does not add it there. On a table with no primary key set, Find throws
                ' MissingPrimaryKeyException.
                Return dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' The underscore in Calc_If marks neither a participant prefix nor an _Ires variant.
        ''' Name-splitting code that treats the text before "_" as N1 to N6 must skip this column.
        ''' </summary>
        Public ReadOnly Property Calc_IfColumn() As DataColumn
            Get
                ' Whether this column's values come from an expression depends on its Expression
                ' property, which this getter neither reads nor sets.
                Return dcCalc_If
            End Get
        End Property
        
        ''' <summary>
        ''' CodifNew, the 9th section accessor, has no N-prefixed or Tot counterpart among these
        ''' accessors, so a loop over participant groups never reaches it.
        ''' </summary>
        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                ' The getter only reads the field, so calling it inside a per-row loop costs no
                ' more than holding the column in a local variable.
                Return dcCodifNew
            End Get
        End Property
        
        ''' <summary>
        ''' RedImp is the 10th section accessor, and its _Ires partner is the 17th, seven accessors
        ''' later. RedMin and RedMin_Ires, by contrast, sit side by side at 18 and 19.
        ''' </summary>
        Public ReadOnly Property RedImpColumn() As DataColumn
            Get
                ' row.IsNull(RedImpColumn) tells whether the field holds DBNull. Reading
                ' row(RedImpColumn) on such a field returns DBNull.Value, not zero, so numeric
                ' code has to test first.
                Return dcRedImp
            End Get
        End Property
        
        ''' <summary>
        ''' Ritenute, at 11, has no Tot or N-prefixed accessor with the same suffix. TotQuoRit at 23
        ''' and N1_QuoRit to N6_QuoRit each read their own fields, and none of them falls back on
        ''' this one.
        ''' </summary>
        Public ReadOnly Property RitenuteColumn() As DataColumn
            Get
                ' row.SetColumnError(RitenuteColumn, text) marks only this field.
                ' GetColumnsInError then returns this same column object, so a reference
                ' comparison with the getter's result finds it.
                Return dcRitenute
            End Get
        End Property
        
        ''' <summary>
        ''' CredDiv (12) and CreLim (13) are adjacent but use different stems, Cred and Cre. A
        ''' search for "Cred" among these accessor names therefore matches CredDiv only.
        ''' </summary>
        Public ReadOnly Property CredDivColumn() As DataColumn
            Get
                Return dcCredDiv
            End Get
        End Property
        
        ''' <summary>
        ''' Among the accessor names, "CreLim" is contained in this one, in the section UtiCreLim
        ''' and in every N-group UtiCreLim, eight in all. Picking CreLim alone needs an exact match
        ''' on the name.
        ''' </summary>
        Public ReadOnly Property CreLimColumn() As DataColumn
            Get
                Return dcCreLim
            End Get
        End Property
        
        ''' <summary>
        ''' EccImp (14) is one of eight EccImp-suffixed accessors: this one, TotEccImp and N1_EccImp
        ''' to N6_EccImp, each reading its own field.
        ''' </summary>
        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                Return dcEccImp
            End Get
        End Property
        
        ''' <summary>
        ''' AccVers (15) and TotAccVers (27) are two separate columns. In each N group that has an
        ''' AccVers accessor, it sits at position 34.
        ''' </summary>
        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                Return dcAccVers
            End Get
        End Property
        
        ''' <summary>
        ''' ImpContrEst (16) has its total, TotImpContrEst, 17 accessors later at 33, the last of
        ''' the section accessors.
        ''' </summary>
        Public ReadOnly Property ImpContrEstColumn() As DataColumn
            Get
                ' Between BeginEdit and EndEdit, row(ImpContrEstColumn) returns the proposed
                ' value. EndEdit makes it current, while CancelEdit discards it and the earlier
                ' value stays.
                Return dcImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' RedImp and RedImp_Ires are two different DataColumn objects, and neither getter falls
        ''' back on the other. Reading one in place of the other gives no error, only a different
        ''' value.
        ''' </summary>
        Public ReadOnly Property RedImp_IresColumn() As DataColumn
            Get
                ' The N groups have no RedImp_Ires suffix. The _Ires columns that line up by
                ' position are TotQuoImp_Ires at section position 28 and QuoImp_Ires at 35 in each
                ' group.
                Return dcRedImp_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' RedMin and RedMin_Ires follow the same split as RedImp and RedImp_Ires. Each suffix is
        ''' its own column.
        ''' </summary>
        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                ' RedMin (18) shares only the Min suffix with TotQuoMin (29) and the N-group
                ' QuoMin columns (36). No getter here relates their values.
                Return dcRedMin
            End Get
        End Property
        
        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                ' RedMin_Ires at 19 ends the Red block. The next accessor, PercTit at 20, stands
                ' alone before the Tot run.
                Return dcRedMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' PercTit is a single section-level column with no per-participant counterpart among the
        ''' accessors shown. Each participant's share is held in its own N_Quota and N_QuotaPer
        ''' columns instead.
        ''' </summary>
        Public ReadOnly Property PercTitColumn() As DataColumn
            Get
                ' PercTit is the 20th section accessor and the only one between the Red block and
                ' the Tot run that starts at 21.
                Return dcPercTit
            End Get
        End Property
        
        ''' <summary>
        ''' The Tot columns are separate DataColumn objects from the per-participant ones. These
        ''' getters neither compute nor check any total against the N1_ to N6_ values, for example
        ''' TotQuoImp against N1_QuoImp through N6_QuoImp.
        ''' </summary>
        Public ReadOnly Property TotQuoImpColumn() As DataColumn
            Get
                ' TotQuoImp is the 21st section accessor, and QuoImp is the 28th in each N group.
                ' The offset 28 − 21 = 7 holds for the whole run from here to TotImpContrEst,
                ' which is 33rd against ImpContrEst at 40.
                Return dcTotQuoImp
            End Get
        End Property
        
        Public ReadOnly Property TotReddEseZFUColumn() As DataColumn
            Get
                ' Adding 7 to TotReddEseZFU's place, 22, gives 29, the position of ReddEseZFU in
                ' every N group.
                Return dcTotReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property TotQuoRitColumn() As DataColumn
            Get
                ' TotQuoRit at 23 lines up with QuoRit at 30 in each group.
                Return dcTotQuoRit
            End Get
        End Property
        
        Public ReadOnly Property TotQuoCreColumn() As DataColumn
            Get
                ' TotQuoCre at 24 lines up with QuoCre at 31.
                Return dcTotQuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' UtiCreLim sits inside the Tot run at 25 but carries no Tot prefix. Code that builds a
        ''' section name as "Tot" plus a group suffix would look for TotUtiCreLim, which has no
        ''' accessor here, so this column needs its own case.
        ''' </summary>
        Public ReadOnly Property UtiCreLimColumn() As DataColumn
            Get
                ' Its counterpart in each group is UtiCreLim at 25 + 7 = 32.
                Return dcUtiCreLim
            End Get
        End Property
        
        ''' <summary>
        ''' TotEccImp at 26 lines up with EccImp at 33 in each group.
        ''' </summary>
        Public ReadOnly Property TotEccImpColumn() As DataColumn
            Get
                Return dcTotEccImp
            End Get
        End Property
        
        ''' <summary>
        ''' TotAccVers at 27 lines up with AccVers at 34.
        ''' </summary>
        Public ReadOnly Property TotAccVersColumn() As DataColumn
            Get
                Return dcTotAccVers
            End Get
        End Property
        
        ''' <summary>
        ''' The Tot columns follow the same _Ires split as the section columns above. TotQuoImp_Ires
        ''' and TotQuoMin_Ires are separate from TotQuoImp and TotQuoMin.
        ''' </summary>
        Public ReadOnly Property TotQuoImp_IresColumn() As DataColumn
            Get
                ' TotQuoImp_Ires at 28 lines up with QuoImp_Ires at 35. The plain TotQuoImp comes
                ' seven accessors earlier, at 21, just as QuoImp (28) comes seven before
                ' QuoImp_Ires (35) in each group.
                Return dcTotQuoImp_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' TotQuoMin at 29 lines up with QuoMin at 36.
        ''' </summary>
        Public ReadOnly Property TotQuoMinColumn() As DataColumn
            Get
                Return dcTotQuoMin
            End Get
        End Property
        
        ''' <summary>
        ''' TotQuoMin_Ires at 30 lines up with QuoMin_Ires at 37. It follows TotQuoMin directly,
        ''' unlike the QuoImp pair, which is seven apart.
        ''' </summary>
        Public ReadOnly Property TotQuoMin_IresColumn() As DataColumn
            Get
                Return dcTotQuoMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' TotDiCuiNoUti at 31 lines up with DiCuiNoUti at 38.
        ''' </summary>
        Public ReadOnly Property TotDiCuiNoUtiColumn() As DataColumn
            Get
                Return dcTotDiCuiNoUti
            End Get
        End Property
        
        ''' <summary>
        ''' TotACE at 32 lines up with ACE at 39.
        ''' </summary>
        Public ReadOnly Property TotACEColumn() As DataColumn
            Get
                Return dcTotACE
            End Get
        End Property
        
        ''' <summary>
        ''' TotImpContrEst, at 33, is the last section accessor, and N1_CodAnaColumn follows at
        ''' global position 34.
        ''' </summary>
        Public ReadOnly Property TotImpContrEstColumn() As DataColumn
            Get
                Return dcTotImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' From here on the columns repeat in participant groups prefixed N1_ to N6_. A full group
        ''' has 40 accessors in the same order, from CodAna to ImpContrEst. So the N2 counterpart of
        ''' an N1 column sits 40 accessors further down: N1_QuoImpColumn is the 28th in its group,
        ''' and so is N2_QuoImpColumn. If column names are ever built as text from a participant
        ''' number, the prefix and suffix must stay identical across groups.
        ''' </summary>
        Public ReadOnly Property N1_CodAnaColumn() As DataColumn
            Get
                ' Group k starts at global position 34 + 40 × (k − 1): N1 at 34, N2 at 74, N3 at
                ' 114, N4 at 154, N5 at 194 and N6 at 234. A suffix at position p in group k is
                ' therefore at 33 + 40 × (k − 1) + p.
                Return dcN1_CodAna
            End Get
        End Property
        
        ''' <summary>
        ''' Each participant has its own DatVarAna/OraVarAna and DatVarCar/OraVarCar pairs. These
        ''' are separate from the section-level DatVar and OraVar, and nothing in these getters ties
        ''' the pairs together.
        ''' </summary>
        Public ReadOnly Property N1_DatVarAnaColumn() As DataColumn
            Get
                ' The Ana pair sits at positions 2 and 3 of the group. A sort on it has to name
                ' both columns, as with the section DatVar and OraVar.
                Return dcN1_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarAnaColumn() As DataColumn
            Get
                Return dcN1_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N1_DatVarCarColumn() As DataColumn
            Get
                ' The Car pair follows at 4 and 5. Any field write turns an Unchanged row's
                ' RowState to Modified, so RowState alone does not tell whether this pair or the
                ' Ana pair changed.
                Return dcN1_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N1_OraVarCarColumn() As DataColumn
            Get
                ' To find out whether this pair changed, compare row(col, DataRowVersion.Original)
                ' with row(col, DataRowVersion.Current) for each of its two columns.
                Return dcN1_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N1_CodFisColumn() As DataColumn
            Get
                ' N1_CodFis, at group position 6, is a plain column returned as is. This getter
                ' enforces no unique value across N1 to N6 in one row or across rows.
                Return dcN1_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N1_CognomeColumn() As DataColumn
            Get
                ' A DataView RowFilter over participants must test each group's Cognome column in
                ' its own clause, because N1 to N6 are six distinct columns.
                Return dcN1_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N1_NomeColumn() As DataColumn
            Get
                Return dcN1_Nome
            End Get
        End Property
        
        Public ReadOnly Property N1_TelefonoColumn() As DataColumn
            Get
                ' Telefono is the 9th field of each group and closes the block that starts at
                ' CodFis (6).
                Return dcN1_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComNColumn() As DataColumn
            Get
                ' CodComN, ComNas and ProNas (positions 10 to 12) are three independent columns.
                ' Setting one updates neither of the others, and no getter checks that they agree.
                Return dcN1_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N1_ComNasColumn() As DataColumn
            Get
                Return dcN1_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N1_ProNasColumn() As DataColumn
            Get
                Return dcN1_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N1_DatNasColumn() As DataColumn
            Get
                ' DatNas at 13 has no Ora partner, unlike the Ana and Car pairs.
                Return dcN1_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N1_SessoColumn() As DataColumn
            Get
                ' Sesso at 14 separates the Nas block (10 to 13) from the Res block, which starts
                ' at 15.
                Return dcN1_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComRColumn() As DataColumn
            Get
                ' The Res block runs from CodComR at 15 to CapRes at 19, and the Dom block repeats
                ' the same five suffixes at 20 to 24. Each Dom field's position is therefore its
                ' Res field's plus 5.
                Return dcN1_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N1_ComResColumn() As DataColumn
            Get
                Return dcN1_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N1_ProResColumn() As DataColumn
            Get
                Return dcN1_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N1_IndResColumn() As DataColumn
            Get
                Return dcN1_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N1_CapResColumn() As DataColumn
            Get
                Return dcN1_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N1_CodComDColumn() As DataColumn
            Get
                ' CodComD at 20 is CodComR at 15 plus 5.
                Return dcN1_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N1_ComDomColumn() As DataColumn
            Get
                Return dcN1_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N1_ProDomColumn() As DataColumn
            Get
                Return dcN1_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N1_IndDomColumn() As DataColumn
            Get
                Return dcN1_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N1_CapDomColumn() As DataColumn
            Get
                ' CapDom at 24 ends the address blocks, and Quota follows at 25.
                Return dcN1_CapDom
            End Get
        End Property
        
        ''' <summary>
        ''' Quota, QuotaPer and GGPer are three separate columns per participant. None of these
        ''' getters derives one from another.
        ''' </summary>
        Public ReadOnly Property N1_QuotaColumn() As DataColumn
            Get
                ' N1_Quota is at global position 33 + 25 = 58.
                Return dcN1_Quota
            End Get
        End Property
        
        Public ReadOnly Property N1_QuotaPerColumn() As DataColumn
            Get
                Return dcN1_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N1_GGPerColumn() As DataColumn
            Get
                Return dcN1_GGPer
            End Get
        End Property
        
        ''' <summary>
        ''' QuoImp and QuoImp_Ires are separate columns for each participant, just as RedImp and
        ''' RedImp_Ires are at section level.
        ''' </summary>
        Public ReadOnly Property N1_QuoImpColumn() As DataColumn
            Get
                Return dcN1_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N1_ReddEseZFUColumn() As DataColumn
            Get
                ' ReddEseZFU at 29 shares its suffix with TotReddEseZFU, the 22nd section
                ' accessor.
                Return dcN1_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoRitColumn() As DataColumn
            Get
                Return dcN1_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoCreColumn() As DataColumn
            Get
                Return dcN1_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N1_UtiCreLimColumn() As DataColumn
            Get
                ' N1_UtiCreLim at 32 is the group column that the unprefixed section UtiCreLim
                ' (25) lines up with.
                Return dcN1_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N1_EccImpColumn() As DataColumn
            Get
                Return dcN1_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N1_AccVersColumn() As DataColumn
            Get
                Return dcN1_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoImp_IresColumn() As DataColumn
            Get
                ' N1_QuoImp_Ires is at global position 33 + 35 = 68.
                Return dcN1_QuoImp_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' QuoMin and QuoMin_Ires are also kept apart per participant. The two getters return
        ''' different columns.
        ''' </summary>
        Public ReadOnly Property N1_QuoMinColumn() As DataColumn
            Get
                Return dcN1_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N1_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN1_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUtiColumn() As DataColumn
            Get
                ' DiCuiNoUti at 38 lines up with TotDiCuiNoUti at section position 31.
                Return dcN1_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N1_ACEColumn() As DataColumn
            Get
                Return dcN1_ACE
            End Get
        End Property
        
        Public ReadOnly Property N1_ImpContrEstColumn() As DataColumn
            Get
                ' N1_ImpContrEst is the 40th and last accessor of N1, at global position 73, and
                ' N2_CodAna follows at 74.
                Return dcN1_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' The N2 group mirrors N1 column for column. A change to one group's accessor list has to
        ''' be made in every group to keep the positions aligned.
        ''' </summary>
        Public ReadOnly Property N2_CodAnaColumn() As DataColumn
            Get
                ' N2_CodAna is at 74 = 34 + 40, exactly one group after N1_CodAna.
                Return dcN2_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarAnaColumn() As DataColumn
            Get
                Return dcN2_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarAnaColumn() As DataColumn
            Get
                Return dcN2_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N2_DatVarCarColumn() As DataColumn
            Get
                Return dcN2_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_OraVarCarColumn() As DataColumn
            Get
                Return dcN2_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N2_CodFisColumn() As DataColumn
            Get
                ' N2_CodFis is at global position 33 + 40 + 6 = 79.
                Return dcN2_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N2_CognomeColumn() As DataColumn
            Get
                Return dcN2_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N2_NomeColumn() As DataColumn
            Get
                Return dcN2_Nome
            End Get
        End Property
        
        Public ReadOnly Property N2_TelefonoColumn() As DataColumn
            Get
                Return dcN2_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComNColumn() As DataColumn
            Get
                Return dcN2_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N2_ComNasColumn() As DataColumn
            Get
                Return dcN2_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N2_ProNasColumn() As DataColumn
            Get
                Return dcN2_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N2_DatNasColumn() As DataColumn
            Get
                ' The indexer returns Object. When the field holds DBNull, CDate on that result
                ' throws InvalidCastException, so row.IsNull(N2_DatNasColumn) has to be checked
                ' first.
                Return dcN2_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N2_SessoColumn() As DataColumn
            Get
                Return dcN2_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComRColumn() As DataColumn
            Get
                Return dcN2_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N2_ComResColumn() As DataColumn
            Get
                Return dcN2_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N2_ProResColumn() As DataColumn
            Get
                Return dcN2_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N2_IndResColumn() As DataColumn
            Get
                Return dcN2_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CapResColumn() As DataColumn
            Get
                Return dcN2_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N2_CodComDColumn() As DataColumn
            Get
                Return dcN2_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N2_ComDomColumn() As DataColumn
            Get
                Return dcN2_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N2_ProDomColumn() As DataColumn
            Get
                Return dcN2_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N2_IndDomColumn() As DataColumn
            Get
                Return dcN2_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N2_CapDomColumn() As DataColumn
            Get
                Return dcN2_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaColumn() As DataColumn
            Get
                ' N2_Quota is at global position 33 + 40 + 25 = 98.
                Return dcN2_Quota
            End Get
        End Property
        
        Public ReadOnly Property N2_QuotaPerColumn() As DataColumn
            Get
                Return dcN2_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N2_GGPerColumn() As DataColumn
            Get
                Return dcN2_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImpColumn() As DataColumn
            Get
                ' N2_QuoImp is at global position 101, and N1_QuoImp is at 61, 40 earlier.
                Return dcN2_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N2_ReddEseZFUColumn() As DataColumn
            Get
                Return dcN2_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoRitColumn() As DataColumn
            Get
                Return dcN2_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoCreColumn() As DataColumn
            Get
                Return dcN2_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N2_UtiCreLimColumn() As DataColumn
            Get
                Return dcN2_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N2_EccImpColumn() As DataColumn
            Get
                Return dcN2_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N2_AccVersColumn() As DataColumn
            Get
                Return dcN2_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoImp_IresColumn() As DataColumn
            Get
                Return dcN2_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMinColumn() As DataColumn
            Get
                ' DataTable.Compute with a Sum over one column adds it across rows. Adding N1 to
                ' N6 QuoMin within one row is a separate step that these getters do not perform.
                Return dcN2_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N2_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN2_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_DiCuiNoUtiColumn() As DataColumn
            Get
                Return dcN2_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N2_ACEColumn() As DataColumn
            Get
                Return dcN2_ACE
            End Get
        End Property
        
        Public ReadOnly Property N2_ImpContrEstColumn() As DataColumn
            Get
                ' N2_ImpContrEst is at global position 113, and N3_CodAna follows at 114.
                Return dcN2_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' The N3 group has the same 40-accessor layout as N1 and N2.
        ''' </summary>
        Public ReadOnly Property N3_CodAnaColumn() As DataColumn
            Get
                ' N3_CodAna is at 114 = 34 + 2 × 40.
                Return dcN3_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarAnaColumn() As DataColumn
            Get
                Return dcN3_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarAnaColumn() As DataColumn
            Get
                Return dcN3_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N3_DatVarCarColumn() As DataColumn
            Get
                Return dcN3_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_OraVarCarColumn() As DataColumn
            Get
                Return dcN3_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N3_CodFisColumn() As DataColumn
            Get
                ' N3_CodFis is at global position 33 + 80 + 6 = 119.
                Return dcN3_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N3_CognomeColumn() As DataColumn
            Get
                Return dcN3_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N3_NomeColumn() As DataColumn
            Get
                Return dcN3_Nome
            End Get
        End Property
        
        Public ReadOnly Property N3_TelefonoColumn() As DataColumn
            Get
                Return dcN3_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComNColumn() As DataColumn
            Get
                Return dcN3_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N3_ComNasColumn() As DataColumn
            Get
                Return dcN3_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N3_ProNasColumn() As DataColumn
            Get
                Return dcN3_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N3_DatNasColumn() As DataColumn
            Get
                Return dcN3_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N3_SessoColumn() As DataColumn
            Get
                Return dcN3_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComRColumn() As DataColumn
            Get
                Return dcN3_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N3_ComResColumn() As DataColumn
            Get
                ' The returned column belongs to this table's Columns collection. Passing it to a
                ' row of a different table throws ArgumentException.
                Return dcN3_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N3_ProResColumn() As DataColumn
            Get
                Return dcN3_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N3_IndResColumn() As DataColumn
            Get
                Return dcN3_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CapResColumn() As DataColumn
            Get
                Return dcN3_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N3_CodComDColumn() As DataColumn
            Get
                Return dcN3_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N3_ComDomColumn() As DataColumn
            Get
                Return dcN3_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N3_ProDomColumn() As DataColumn
            Get
                Return dcN3_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N3_IndDomColumn() As DataColumn
            Get
                Return dcN3_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N3_CapDomColumn() As DataColumn
            Get
                Return dcN3_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaColumn() As DataColumn
            Get
                Return dcN3_Quota
            End Get
        End Property
        
        Public ReadOnly Property N3_QuotaPerColumn() As DataColumn
            Get
                Return dcN3_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N3_GGPerColumn() As DataColumn
            Get
                Return dcN3_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImpColumn() As DataColumn
            Get
                ' N3_QuoImp is at global position 33 + 80 + 28 = 141.
                Return dcN3_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N3_ReddEseZFUColumn() As DataColumn
            Get
                Return dcN3_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoRitColumn() As DataColumn
            Get
                Return dcN3_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoCreColumn() As DataColumn
            Get
                Return dcN3_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N3_UtiCreLimColumn() As DataColumn
            Get
                Return dcN3_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N3_EccImpColumn() As DataColumn
            Get
                Return dcN3_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N3_AccVersColumn() As DataColumn
            Get
                Return dcN3_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoImp_IresColumn() As DataColumn
            Get
                Return dcN3_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMinColumn() As DataColumn
            Get
                Return dcN3_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N3_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN3_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_DiCuiNoUtiColumn() As DataColumn
            Get
                Return dcN3_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N3_ACEColumn() As DataColumn
            Get
                Return dcN3_ACE
            End Get
        End Property
        
        Public ReadOnly Property N3_ImpContrEstColumn() As DataColumn
            Get
                ' N3_ImpContrEst is at global position 153, and N4_CodAna follows at 154.
                Return dcN3_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' The N4 group has the same 40-accessor layout as N1 to N3.
        ''' </summary>
        Public ReadOnly Property N4_CodAnaColumn() As DataColumn
            Get
                ' N4_CodAna is at 154 = 34 + 3 × 40.
                Return dcN4_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarAnaColumn() As DataColumn
            Get
                Return dcN4_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarAnaColumn() As DataColumn
            Get
                Return dcN4_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N4_DatVarCarColumn() As DataColumn
            Get
                Return dcN4_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_OraVarCarColumn() As DataColumn
            Get
                Return dcN4_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N4_CodFisColumn() As DataColumn
            Get
                Return dcN4_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N4_CognomeColumn() As DataColumn
            Get
                Return dcN4_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N4_NomeColumn() As DataColumn
            Get
                Return dcN4_Nome
            End Get
        End Property
        
        Public ReadOnly Property N4_TelefonoColumn() As DataColumn
            Get
                Return dcN4_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComNColumn() As DataColumn
            Get
                Return dcN4_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N4_ComNasColumn() As DataColumn
            Get
                Return dcN4_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N4_ProNasColumn() As DataColumn
            Get
                Return dcN4_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N4_DatNasColumn() As DataColumn
            Get
                Return dcN4_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N4_SessoColumn() As DataColumn
            Get
                Return dcN4_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComRColumn() As DataColumn
            Get
                Return dcN4_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N4_ComResColumn() As DataColumn
            Get
                ' A RowFilter on residence has to name N4_ComRes in its own clause, alongside N1
                ' to N3, N5 and N6, because each group's ComRes is a separate column.
                Return dcN4_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N4_ProResColumn() As DataColumn
            Get
                Return dcN4_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N4_IndResColumn() As DataColumn
            Get
                Return dcN4_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CapResColumn() As DataColumn
            Get
                Return dcN4_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N4_CodComDColumn() As DataColumn
            Get
                Return dcN4_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N4_ComDomColumn() As DataColumn
            Get
                Return dcN4_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N4_ProDomColumn() As DataColumn
            Get
                Return dcN4_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N4_IndDomColumn() As DataColumn
            Get
                Return dcN4_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N4_CapDomColumn() As DataColumn
            Get
                Return dcN4_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaColumn() As DataColumn
            Get
                Return dcN4_Quota
            End Get
        End Property
        
        Public ReadOnly Property N4_QuotaPerColumn() As DataColumn
            Get
                Return dcN4_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N4_GGPerColumn() As DataColumn
            Get
                Return dcN4_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImpColumn() As DataColumn
            Get
                ' N4_QuoImp is at global position 33 + 120 + 28 = 181.
                Return dcN4_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N4_ReddEseZFUColumn() As DataColumn
            Get
                Return dcN4_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoRitColumn() As DataColumn
            Get
                Return dcN4_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoCreColumn() As DataColumn
            Get
                Return dcN4_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N4_UtiCreLimColumn() As DataColumn
            Get
                Return dcN4_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N4_EccImpColumn() As DataColumn
            Get
                Return dcN4_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N4_AccVersColumn() As DataColumn
            Get
                Return dcN4_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoImp_IresColumn() As DataColumn
            Get
                Return dcN4_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMinColumn() As DataColumn
            Get
                Return dcN4_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N4_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN4_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_DiCuiNoUtiColumn() As DataColumn
            Get
                Return dcN4_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N4_ACEColumn() As DataColumn
            Get
                Return dcN4_ACE
            End Get
        End Property
        
        Public ReadOnly Property N4_ImpContrEstColumn() As DataColumn
            Get
                ' N4_ImpContrEst is at global position 193, and N5_CodAna follows at 194.
                Return dcN4_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' The N5 group has the same 40-accessor layout as N1 to N4.
        ''' </summary>
        Public ReadOnly Property N5_CodAnaColumn() As DataColumn
            Get
                ' N5_CodAna is at 194 = 34 + 4 × 40.
                Return dcN5_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarAnaColumn() As DataColumn
            Get
                Return dcN5_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarAnaColumn() As DataColumn
            Get
                Return dcN5_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N5_DatVarCarColumn() As DataColumn
            Get
                Return dcN5_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_OraVarCarColumn() As DataColumn
            Get
                Return dcN5_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N5_CodFisColumn() As DataColumn
            Get
                Return dcN5_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N5_CognomeColumn() As DataColumn
            Get
                Return dcN5_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N5_NomeColumn() As DataColumn
            Get
                Return dcN5_Nome
            End Get
        End Property
        
        Public ReadOnly Property N5_TelefonoColumn() As DataColumn
            Get
                Return dcN5_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComNColumn() As DataColumn
            Get
                Return dcN5_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N5_ComNasColumn() As DataColumn
            Get
                Return dcN5_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N5_ProNasColumn() As DataColumn
            Get
                Return dcN5_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N5_DatNasColumn() As DataColumn
            Get
                Return dcN5_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N5_SessoColumn() As DataColumn
            Get
                Return dcN5_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComRColumn() As DataColumn
            Get
                Return dcN5_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N5_ComResColumn() As DataColumn
            Get
                ' DataColumn.SetOrdinal can move this column within the table, but the getter
                ' still returns the same object, so code that reads through it is unaffected while
                ' index-based reads shift.
                Return dcN5_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N5_ProResColumn() As DataColumn
            Get
                Return dcN5_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N5_IndResColumn() As DataColumn
            Get
                Return dcN5_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CapResColumn() As DataColumn
            Get
                Return dcN5_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N5_CodComDColumn() As DataColumn
            Get
                Return dcN5_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N5_ComDomColumn() As DataColumn
            Get
                Return dcN5_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N5_ProDomColumn() As DataColumn
            Get
                Return dcN5_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N5_IndDomColumn() As DataColumn
            Get
                Return dcN5_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N5_CapDomColumn() As DataColumn
            Get
                Return dcN5_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaColumn() As DataColumn
            Get
                Return dcN5_Quota
            End Get
        End Property
        
        Public ReadOnly Property N5_QuotaPerColumn() As DataColumn
            Get
                Return dcN5_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N5_GGPerColumn() As DataColumn
            Get
                Return dcN5_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImpColumn() As DataColumn
            Get
                ' N5_QuoImp is at global position 33 + 160 + 28 = 221.
                Return dcN5_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N5_ReddEseZFUColumn() As DataColumn
            Get
                Return dcN5_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRitColumn() As DataColumn
            Get
                Return dcN5_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoCreColumn() As DataColumn
            Get
                Return dcN5_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N5_UtiCreLimColumn() As DataColumn
            Get
                Return dcN5_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N5_EccImpColumn() As DataColumn
            Get
                Return dcN5_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N5_AccVersColumn() As DataColumn
            Get
                Return dcN5_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImp_IresColumn() As DataColumn
            Get
                Return dcN5_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMinColumn() As DataColumn
            Get
                Return dcN5_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN5_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_DiCuiNoUtiColumn() As DataColumn
            Get
                Return dcN5_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N5_ACEColumn() As DataColumn
            Get
                Return dcN5_ACE
            End Get
        End Property
        
        Public ReadOnly Property N5_ImpContrEstColumn() As DataColumn
            Get
                ' N5_ImpContrEst is at global position 233, directly before N6_CodAna at 234.
                Return dcN5_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' N6 is the last prefix in this table and there are no N7_ accessors. A row therefore has
        ''' columns for at most six participants.
        ''' </summary>
        Public ReadOnly Property N6_CodAnaColumn() As DataColumn
            Get
                ' N6_CodAna is at 234 = 34 + 5 × 40, the start of the last group.
                Return dcN6_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarAnaColumn() As DataColumn
            Get
                Return dcN6_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarAnaColumn() As DataColumn
            Get
                Return dcN6_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarCarColumn() As DataColumn
            Get
                Return dcN6_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarCarColumn() As DataColumn
            Get
                Return dcN6_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_CodFisColumn() As DataColumn
            Get
                ' N6_CodFis is at global position 33 + 200 + 6 = 239.
                Return dcN6_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N6_CognomeColumn() As DataColumn
            Get
                Return dcN6_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N6_NomeColumn() As DataColumn
            Get
                Return dcN6_Nome
            End Get
        End Property
        
        Public ReadOnly Property N6_TelefonoColumn() As DataColumn
            Get
                Return dcN6_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComNColumn() As DataColumn
            Get
                Return dcN6_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N6_ComNasColumn() As DataColumn
            Get
                Return dcN6_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N6_ProNasColumn() As DataColumn
            Get
                Return dcN6_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N6_DatNasColumn() As DataColumn
            Get
                Return dcN6_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N6_SessoColumn() As DataColumn
            Get
                Return dcN6_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComRColumn() As DataColumn
            Get
                Return dcN6_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N6_ComResColumn() As DataColumn
            Get
                Return dcN6_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N6_ProResColumn() As DataColumn
            Get
                Return dcN6_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N6_IndResColumn() As DataColumn
            Get
                Return dcN6_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CapResColumn() As DataColumn
            Get
                Return dcN6_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComDColumn() As DataColumn
            Get
                Return dcN6_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N6_ComDomColumn() As DataColumn
            Get
                Return dcN6_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N6_ProDomColumn() As DataColumn
            Get
                Return dcN6_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N6_IndDomColumn() As DataColumn
            Get
                Return dcN6_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N6_CapDomColumn() As DataColumn
            Get
                Return dcN6_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaColumn() As DataColumn
            Get
                ' N6_Quota is at global position 33 + 200 + 25 = 258.
                Return dcN6_Quota
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaPerColumn() As DataColumn
            Get
                Return dcN6_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N6_GGPerColumn() As DataColumn
            Get
                Return dcN6_GGPer
            End Get
        End Property
        
        ''' <summary>
        ''' The N6 accessors return the same kinds of columns as the matching ones in the other
        ''' groups, but for the sixth participant slot.
        ''' </summary>
        Public ReadOnly Property N6_QuoImpColumn() As DataColumn
            Get
                ' N6_QuoImp is at global position 261, and its section total, TotQuoImp, is the
                ' 21st accessor.
                Return dcN6_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N6_ReddEseZFUColumn() As DataColumn
            Get
                Return dcN6_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoRitColumn() As DataColumn
            Get
                Return dcN6_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoCreColumn() As DataColumn
            Get
                Return dcN6_QuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' N6_UtiCreLim at group position 32 is the last of the eight accessors whose names contain
        ''' "CreLim".
        ''' </summary>
        Public ReadOnly Property N6_UtiCreLimColumn() As DataColumn
            Get
                Return dcN6_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N6_EccImpColumn() As DataColumn
            Get
                ' N6_EccImp, at position 33 of its group, is at global position 33 + 200 + 33 =
                ' 266, the last accessor of this table. Its section total, TotEccImp, is at 26.
                Return dcN6_EccImp
            End Get
        End Property
        
    End Class
    
End Class
